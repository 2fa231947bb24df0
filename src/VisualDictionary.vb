' Shows a word list read from the Dictionary table of an Access database in the deployment data
' directory. Selecting a word displays its stored picture and meaning, and an animated agent
' speaks the meaning. DS holds the last filled DataSet, and list positions index straight into its
' first table, so ReloadImages runs after each add or delete to keep the two aligned. Init reads
' the agent name and cursor file from two one-line cookie files, and Load then loads that agent.
' Menu items and toolbar buttons open dialogs that switch the agent, cursor or agent position, or
' start and stop background music through the MCI control.
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports AxMCI
Imports System.IO
Public Class VisualDictionary
    ''' <summary>
    ''' Reading CurrentDeployment requires the program to run as a ClickOnce deployment, so the form
    ''' cannot be constructed otherwise.
    ''' </summary>
    Private ConnString As String = "Provider=Microsoft.Jet.Oledb.4.0;Data Source=" & ApplicationDeployment.CurrentDeployment.DataDirectory & "\Ostrich.mdb"
    ''' <summary>
    ''' One connection is shared by all queries; only the delete opens it explicitly, while Fill
    ''' opens and closes a closed connection itself.
    ''' </summary>
    Private CONNECTION As New OleDbConnection(ConnString)
    Private DS As DataSet
    Private CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent names the currently loaded agent and is what UnloadAgent is given, so it must be
    ''' updated whenever a new agent is loaded.
    ''' </summary>
    Private TempMSagent As String, TempCursor As String
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click


        Dim FrmA As New AddPicWord
        ' The list is requeried only when the add dialog was not cancelled.
        If FrmA.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ReloadImages()
        End If
    End Sub

 
    ''' <summary>
    ''' Replaces DS with a fresh copy sorted by DicWord, so list index n is row n of DS.Tables(0).
    ''' On failure the message is shown and DS is left empty.
    ''' </summary>
    Private Sub ReloadImages()
        Try
            Dim CMD As New OleDbCommand("SELECT * FROM Dictionary ORDER BY DicWord", CONNECTION)

            Dim DA As New OleDbDataAdapter(CMD)
            DS = New DataSet
            DA.Fill(DS)
            ListBox1.DisplayMember = "DicWord"
            ListBox1.ValueMember = "ID"
            ListBox1.DataSource = DS.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub VisualDictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it fills TempMSagent from the cookie file.
        Init()
      
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets understand meaning of the words")
        ' This blocks the UI thread for two seconds before the list is filled.
        System.Threading.Thread.Sleep(2000)
        ReloadImages()

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex > -1 Then
            ' The list index doubles as the row index, which holds only because the list is bound
            ' to this table in the same order; DicPicture must hold a byte array.
            Dim RawData As Byte() = DS.Tables(0).Rows(ListBox1.SelectedIndex).Item("DicPicture")
            ' The stream is left open because Image.FromStream needs its source stream for the
            ' life of the image.
            Dim TempPic As New IO.MemoryStream(RawData)
            PictureBox1.Image = Image.FromStream(TempPic)
            TextBox1.Text = DS.Tables(0).Rows(ListBox1.SelectedIndex).Item("DicMeaning")
            CtlAgent.speakAgent(TextBox1.Text)
            System.Threading.Thread.Sleep(1000)

        End If

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim frmA As New MSagents

        If frmA.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' In VB, an empty string compares equal to Nothing, so an empty agent name is also
            ' skipped.
            If frmA.MSagent <> Nothing Then
                ' The old agent is unloaded by its stored name before TempMSagent is overwritten.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = frmA.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub VisualDictionary_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A custom cursor was created from a file and is disposed; the shared default cursor is
        ' not.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim frm As New MoveAgent
        Dim TempX As Integer, TempY As Integer
        If frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempX = frm.TempLocX
            TempY = frm.TempLocY
            ' The coordinates come straight from the MoveAgent dialog, with no range check here.
            CtlAgent.MoveAgent(TempX, TempY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim frm As New MyCursors
        If frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = frm.NewCursor
            If TempCursor <> Nothing Then
                ' The chosen name is a file name relative to the MyCursors folder under the
                ' startup path.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim Frm As New GetSoundFiles
        ' The menu text doubles as the playback state: "On" means nothing is playing, so a click
        ' picks a file, and "Off" means a click stops playback.
        If mPlay.Text = "Play Music - On" Then
            If Frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Dim filename As String = Frm.NewFileName
                If filename <> Nothing Then
                    Me.AxMMControl1.FileName = filename
                    ' Open must precede Play, because the MCI control plays only an opened device.
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' For notify code 1 the menu is reset and the device closed, so the next click starts from
        ' the file dialog.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    Private Sub Init()
        ' OpenOrCreate creates empty cookie files when they are missing. ReadLine then returns
        ' Nothing, which makes the agent default to Merlin.
        Dim FileS As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim r As New StreamReader(FileS)
        Dim Filep As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", System.IO.FileMode.OpenOrCreate)
        Dim rr As New StreamReader(Filep)
        Dim Msag As String, MyCur As String
        Try
            r.BaseStream.Seek(0, IO.SeekOrigin.Begin)

            Msag = r.ReadLine
            FileS.Close()
            r.Close()
            TempMSagent = Msag
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' A read error is treated as a missing agent; the form is closed.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        'My Cursor
        Try
            rr.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            MyCur = rr.ReadLine
            ' With an empty cookie, MyCur is Nothing, the path ends at the MyCursors folder, the
            ' Cursor constructor throws and the catch falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & MyCur)
            Filep.Close()
            rr.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Filep.Close()
        End Try
        
    End Sub

    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The help file is expected in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim Frm As New GetSoundFiles
        ' This repeats mPlay_Click and reads the same mPlay.Text state, so the toolbar button and
        ' menu stay in step.
        If mPlay.Text = "Play Music - On" Then
            If Frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Dim filename As String = Frm.NewFileName
                If filename <> Nothing Then
                    Me.AxMMControl1.FileName = filename
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"

                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim frm As New MyCursors
        If frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            ' This repeats mCursor_Click: the file name comes from the MyCursors dialog, and
            ' Nothing or empty keeps the current cursor.
            TempCursor = frm.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        Dim frmA As New MSagents

        If frmA.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If frmA.MSagent <> Nothing Then
                ' This repeats mSpeechChar_Click: the previous agent is unloaded before the new
                ' name is stored and loaded.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = frmA.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub mAddWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddWord.Click
        ' The menu item reuses the button handler, so both paths share the dialog and reload
        ' logic.
        BtnAdd_Click(sender, e)
    End Sub

    Private Sub mDelWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDelWord.Click
        BtnDelete_Click(sender, e)
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' Confirmation is asked before the selection is checked; with no selection a Yes answer
        ' does nothing.
        Dim Res As MsgBoxResult = MsgBox("Are You Sure To Delete This ?", MsgBoxStyle.YesNo)
        If Res = vbYes AndAlso ListBox1.SelectedIndex > -1 Then
            ' The ID is taken from the row at the selected list position, relying on the same
            ' index alignment as the display.
            Dim TheId As Integer = DS.Tables(0).Rows(ListBox1.SelectedIndex).Item("ID")
            Dim CMDDELETE As OleDbCommand
            Dim SqlDELETE As String = "DELETE FROM Dictionary WHERE ID=@ID"
            CMDDELETE = New OleDbCommand(SqlDELETE, CONNECTION)
            With CMDDELETE
                ' OleDb binds parameters by position, not by name, so this single value fills the
                ' one placeholder.
                .Parameters.Add(New OleDbParameter("@ID", SqlDbType.Int)).Value = TheId
            End With
            ' Finally closes the connection even when the delete throws, though the exception
            ' still propagates and the reload is skipped.
            CONNECTION.Open()
            Try
                CMDDELETE.ExecuteNonQuery()
                MessageBox.Show("Delete word From the DataBase", "Delete Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                CONNECTION.Close()
            End Try
            ReloadImages()


        End If
    End Sub
End Class

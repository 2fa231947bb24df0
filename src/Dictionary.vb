' A Windows Forms dictionary window that lists words from XML_data, shows the selected word's
' meaning and picture, and has a speaking agent read the meaning aloud. On load, Init reads the
' saved agent name and cursor from two cookie files; then the agent is loaded and the list is
' filled. XML_data.Word, Meaning and Picture are parallel lists that share one index with
' ListBox1. Add and delete rebuild the list from Word. Menu items and toolbar buttons run the same
' code to change the agent, its position, the cursor, music playback and help.
Imports System.IO

Public Class Dictionary

    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the currently loaded agent, set by Init and replaced when the user picks another;
    ''' UnloadAgent is given this name, so it must match what loadAgent last received.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str As String
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it sets TempMSagent, falling back to "Merlin"
        ' when no name was saved.
        Call Init()
        ' call to the agent
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets understand meaning of the words")
        ' Sleep blocks the UI thread for two seconds before the list is filled.
        System.Threading.Thread.Sleep(2000)
        ' Load the listbox for the words that comsumer wants to understand
        XML_data.Read_XML(XML_data.Word, XML_data.Meaning, XML_data.Picture)
        For Each str In XML_data.Word
            ListBox1.Items.Add(str)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, which displays the first word's meaning
        ' and picture.
        ListBox1.SelectedIndex = 0
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim FullPicname, Picname, name As String
        Dim indx As String
        ' Clearing the list for an add or a delete leaves no word selected.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' Only the file name of the stored picture path is kept. For "C:\pics\cat.jpg" the last
        ' backslash is found, Substring yields "cat.jpg", and the image is read from System Files
        ' under the startup folder. With no backslash, LastIndexOf gives -1 and the whole string
        ' is kept.
        Picname = CType(XML_data.Picture(ListBox1.SelectedIndex), String)
        indx = (Picname.LastIndexOf("\"))
        name = Picname.Substring(indx + 1)
        FullPicname = Application.StartupPath & "\System Files\" & name
        ' Exceptions are discarded here, so if the picture file is missing the new meaning is
        ' shown and spoken while the previous image stays on screen.
        Try
            TextBox2.Text = CType(XML_data.Meaning(ListBox1.SelectedIndex), String)
            CtlAgent.speakAgent(TextBox2.Text)
            System.Threading.Thread.Sleep(1000)
            ' Replace turns backslashes into the platform separator, which leaves the path
            ' unchanged on Windows.
            PictureBox1.Image = Image.FromFile(FullPicname.Replace("\"c, IO.Path.DirectorySeparatorChar))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim f1 As New AddDicWord
        Dim name As String
        Dim dumword As String
        ' The current word is kept so that a cancelled dialog reselects it.
        name = CType(ListBox1.SelectedItem, String)  ' Take th selected item from the listbox.
        If f1.ShowDialog() = DialogResult.Cancel Then
        Else
            ' After OK, the list is rebuilt from XML_data.Word and the selection targets
            ' NewPicName, which is selected only if it equals one of the listed word strings.
            name = f1.NewPicName
            ListBox1.Items.Clear()
            For Each dumword In XML_data.Word
                ListBox1.Items.Add(dumword)
            Next
        End If

        ListBox1.SelectedItem = CType(name, String)
        ListBox1.Focus()
    End Sub


    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim FullPicname, Picname, name As String
        Dim indx As String
        Dim chindx As String
        ' The picture path is taken while SelectedIndex is still valid, before anything is
        ' removed.
        Picname = CType(XML_data.Picture(ListBox1.SelectedIndex), String)
        indx = (Picname.LastIndexOf("\"))
        name = Picname.Substring(indx + 1)
        FullPicname = Application.StartupPath & "\System Files\" & name
        chindx = ListBox1.SelectedIndex
        ' The first index item can not be deleted
        If chindx = 0 Then
            CtlAgent.speakAgent("The first word can not be deleted")
            Exit Sub
        End If
        Dim dumword As String
        Try
            'Clear  the picture as well the from the folder
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            ' All three lists are trimmed at the same index to stay aligned. This must happen
            ' before the list box is cleared, since clearing resets SelectedIndex to -1.
            XML_data.Word.RemoveAt(ListBox1.SelectedIndex)
            XML_data.Meaning.RemoveAt(ListBox1.SelectedIndex)
            XML_data.Picture.RemoveAt(ListBox1.SelectedIndex)
            'End of clearing
            ListBox1.Items.Clear() ' Clear the listbox & load once again
            For Each dumword In XML_data.Word
                ListBox1.Items.Add(dumword)
            Next
            ' Changes are saved before the picture file is deleted. If a later step fails, the
            ' message box reports it and the earlier removals stay in effect.
            XML_data.Write_XML(XML_data.Word, XML_data.Meaning, XML_data.Picture)
            ' The selection moves to the preceding word: deleting index 3 selects index 2. Because
            ' of the early exit, chindx is never 0 here.
            If chindx <> 0 Then ListBox1.SelectedIndex = chindx - 1
            ListBox1.Focus()
            IO.File.Delete(FullPicname)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub mAddWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddWord.Click
        ' The menu entry reuses the button handler, so both paths behave alike.
        BtnAdd_Click(sender, e)
    End Sub

    Private Sub mDelWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDelWord.Click
        BtnDelete_Click(sender, e)
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim ChangeAgent As New MSagents
        If ChangeAgent.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            ' A VB string compared with Nothing by "=" also matches an empty string, so an empty
            ' choice leaves the current agent loaded.
            If Not ChangeAgent.MSagent = Nothing Then
                ' The old agent is unloaded by its stored name before TempMSagent is overwritten.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = ChangeAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Dictionary_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        ' The farewell animation and speech run, then a five-second wait, then the agent is
        ' unloaded. A custom cursor is disposed, while the shared default cursor is left alone.
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim frmAgent As New MoveAgent
        Dim tempx, tempy As Integer
        If frmAgent.ShowDialog() = DialogResult.Cancel Then
        Else
            tempx = frmAgent.TempLocX
            tempy = frmAgent.TempLocY
            ' The coordinates from the dialog are passed to the agent unchanged.
            CtlAgent.MoveAgent(tempx, tempy)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim MyCursor As New MyCursors
        If MyCursor.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            TempCursor = MyCursor.NewCursor
            ' An empty or missing name keeps the current cursor; otherwise the file is loaded from
            ' the MyCursors folder beside the executable.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim MyMusic As New GetSoundFiles
        Dim TempMusic As String
        ' The menu text serves as the play/stop state. "On" means nothing is playing, so a click
        ' picks a file, opens it and plays it.
        If mPlay.Text = "Play Music - On" Then
            If Not MyMusic.ShowDialog() = DialogResult.Cancel Then
                TempMusic = MyMusic.NewFileName
                If TempMusic <> Nothing Then
                    AxMMControl1.FileName = TempMusic
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            ' The device is stopped and then closed, so the next play opens a fresh file.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When the Done event reports notify code 1, the menu is reset and the device closed,
        ' matching the state left by the stop branch.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' Get the character details for the USER from the local cookie file
        Dim Fs1 As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim Fs2 As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim r1 As New StreamReader(Fs1)
        Dim r2 As New StreamReader(Fs2)
        Dim TempData1, TempData2 As String
        Try
            r1.BaseStream.Seek(0, SeekOrigin.Begin)
            TempData1 = r1.ReadLine
            Fs1.Close()
            r1.Close()
            TempMSagent = TempData1
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' If reading the agent cookie fails, the user is told to install the agent and the
            ' form is closed.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try


        Try
            r2.BaseStream.Seek(0, SeekOrigin.Begin)
            TempData2 = r2.ReadLine
            ' If the cursor cookie is empty or names a file that cannot be loaded, the Cursor
            ' constructor fails and the catch falls back to Cursors.Default.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempData2)
            Fs2.Close()
            r2.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Fs2.Close()
        End Try
    End Sub

    ''' <summary>
    ''' This handler is attached to the same click event as mCursor_Click and does nothing.
    ''' </summary>
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help file is expected in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim MyMusic As New GetSoundFiles
        Dim TempMusic As String
        ' The toolbar button checks and updates mPlay.Text, so the menu and toolbar share one play
        ' state.
        If mPlay.Text = "Play Music - On" Then
            If Not MyMusic.ShowDialog() = DialogResult.Cancel Then
                TempMusic = MyMusic.NewFileName
                If TempMusic <> Nothing Then
                    AxMMControl1.FileName = TempMusic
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Same cursor selection as the cursor menu item.
        Dim MyCursor As New MyCursors
        If MyCursor.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            TempCursor = MyCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Same agent switch as the speech-character menu item, including unloading the old agent
        ' first.
        Dim ChangeAgent As New MSagents
        If ChangeAgent.ShowDialog = Windows.Forms.DialogResult.Cancel Then
        Else
            If Not ChangeAgent.MSagent = Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = ChangeAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the same help file as the help menu.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
End Class

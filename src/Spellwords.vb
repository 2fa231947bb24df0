''' <summary>
''' Runs a picture spelling game. Each image file in the Spelling folder under the startup path is
''' shown in turn, and its file name, without folder and last four characters, is the word the child
''' types letter by letter. On load, Init restores the saved agent and cursor, the agent greets, the
''' file list is read and GetNextPic shows the first picture. Navigation handlers only change
''' FileIdx, wrapping it within 0 to FileNumbers - 1, then call GetNextPic, which resets the mask
''' and the letter count r. Toolbar buttons and menu items share helper methods for cursors, agents,
''' added pictures, music and help.
''' </summary>
Public Class Spellwords
    ''' <summary>
    ''' Full paths of the files in the Spelling folder, indexed by FileIdx; FileNumbers holds its
    ''' length.
    ''' </summary>
    Dim fnames() As String
    ''' <summary>
    ''' Number of letters typed correctly so far, which is also the 0-based position of the next
    ''' expected letter in PicName.
    ''' </summary>
    Dim r As Integer
    ''' <summary>
    ''' Word to spell for the current picture; it is set in GetNextPic.
    ''' </summary>
    Dim PicName As String
    ''' <summary>
    ''' Upper-cased correct letters typed so far; the word is complete when it equals PicName,
    ''' ignoring case.
    ''' </summary>
    Dim TextName As String
    Dim FileNumbers As Integer
    Dim FileIdx As Integer
    Dim rand As New Random
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent character, kept so the same name can be passed to UnloadAgent
    ''' later.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Private Sub Spellwords_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Blocks the UI thread for five seconds so the goodbye can play before the agent is
        ' unloaded.
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor built from a file is disposed; the shared default cursor is left alone.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub Spellwords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Type letters from keyboard or click on picture to see the spelling"
        Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run first because it sets TempMSagent, which loadAgent uses on the next line.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn words")
        Threading.Thread.Sleep(3000)
        FileIdx = 0
        fnames = IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "Spelling"))
        FileNumbers = fnames.Length
        ' The combo box lists picture numbers 1 to FileNumbers, and its TextChanged handler turns
        ' the chosen number back into an index by subtracting 1.
        For i = 1 To FileNumbers
            ToolStripComboBox1.Items.Add(i)
        Next
        GetNextPic()
    End Sub

    Private Sub Init()
        ' OpenOrCreate creates an empty file if none exists; ReadLine on an empty file returns
        ' Nothing, which is the case that falls back to "Merlin".
        Dim FS1 As New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim SR1 As New IO.StreamReader(FS1)
        Dim FS2 As New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim SR2 As New IO.StreamReader(FS2)
        Dim TempString1, TempString2 As String

        Try
            SR1.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempString1 = SR1.ReadLine()
            FS1.Close()
            SR1.Close()
            TempMSagent = TempString1

            ' A missing or empty settings file leaves the name as Nothing, so the agent "Merlin"
            ' is used.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            SR2.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempString2 = SR2.ReadLine()
            ' The first line of the cursor file is a file name inside the MyCursors folder; if the
            ' file cannot be loaded, the Catch sets the default cursor.
            Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempString2)
            FS2.Close()
            SR2.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            FS2.Close()
        End Try

    End Sub

    Private Sub GetNewCursor()
        Dim CursorFrm As New MyCursors

        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)
        ' Any result other than Cancel is accepted, but the cursor changes only when the dialog
        ' supplied a name.
        If CursorFrm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = CursorFrm.NewCursor
            If TempCursor <> Nothing Then
                Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub GetNewAgent()
        Dim MsAgentFrm As New MSagents

        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)
        If Not (MsAgentFrm.ShowDialog = Windows.Forms.DialogResult.Cancel) Then
            If Not (MsAgentFrm.MSagent = Nothing) Then
                ' The current agent is unloaded before the new name replaces TempMSagent; after
                ' the assignment, the old name is no longer kept.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MsAgentFrm.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Have a fun with colors")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        GetNewCursor()
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub

    Private Sub GetNextPic()
        ' FileNumbers of zero means the Spelling folder is empty, so there is nothing to spell and
        ' the form closes after the goodbye.
        If (FileNumbers > 0) Then
            Try
                ' The label shows the 1-based number, so FileIdx 0 shows as 1.
                BTNPicno.Text = CStr(FileIdx + 1)
                PictureBox1.Image = Image.FromFile(fnames(FileIdx))
                PicName = fnames(FileIdx)
                ' If there is no backslash or slash (Linux's separator), LastIndexOfAny returns -1 and
                ' the whole string is kept.
                Dim n As Integer = PicName.LastIndexOfAny("\/".ToCharArray())
                PicName = PicName.Substring(n + 1)
                ' The last four characters are dropped, for example "C:\App\Spelling\cat.jpg"
                ' becomes "cat.jpg" and then "cat". A name shorter than four characters makes
                ' Substring throw, and the empty Catch then leaves r and the mask as they were.
                PicName = PicName.Substring(0, PicName.Length - 4)
                FillText(PicName)
                ' Resetting r here makes the next key press compare against the first letter of
                ' the new word.
                r = 0

            Catch ex As Exception

            End Try
        Else
            MessageBox.Show("Setup files tempered")
            CtlAgent.playAgent("wave")
            CtlAgent.speakAgent("Bye Bye come back soon")
            Threading.Thread.Sleep(5000)
            CtlAgent.UnloadAgent(TempMSagent)
            If Cursor IsNot Cursors.Default Then Cursor.Dispose()
            Me.Close()
        End If
        ' Keeps focus on BTNPicno, because its KeyPress handler is where typed letters are
        ' checked.
        BTNPicno.Select()
    End Sub

    Private Sub FillText(ByVal Text As String)
        Dim i As Integer
        Dim l As Integer
        ' The mask length comes from the PicName field, so "cat" produces "***", and MaxLength is
        ' set to the same count.
        l = PicName.Length

        TextBox1.MaxLength = l
        TextBox1.Text = ""
        For i = 1 To l
            TextBox1.Text = TextBox1.Text & "*"
        Next i
        BTNPicno.Select()
        ' Clearing TextName together with the mask starts a new attempt from the first letter.
        TextName = ""
    End Sub

    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        ' SelectedItem holds the number added at load, so choosing 3 gives FileIdx 2.
        FileIdx = ToolStripComboBox1.SelectedItem - 1
        GetNextPic()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        FileIdx = FileIdx - 1
        ' Going back from the first picture wraps to the last, for example from 0 to 4 when there
        ' are five files.
        If (FileIdx < 0) Then
            FileIdx = FileNumbers - 1
        End If

        GetNextPic()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        FileIdx = FileIdx + 1
        ' Moving past the last picture wraps to index 0.
        If (FileIdx > FileNumbers - 1) Then
            FileIdx = 0
        End If

        GetNextPic()
    End Sub
    Private Sub NextPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPictureToolStripMenuItem.Click
        FileIdx = FileIdx + 1
        If (FileIdx > FileNumbers - 1) Then
            FileIdx = 0
        End If

        GetNextPic()
    End Sub

    Private Sub PreviousPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPictureToolStripMenuItem.Click
        FileIdx = FileIdx - 1
        If (FileIdx < 0) Then
            FileIdx = FileNumbers - 1
        End If
        GetNextPic()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' The upper bound of Random.Next is exclusive, so the result is a valid index from 0 to
        ' FileNumbers - 1.
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()
    End Sub

    Private Sub AnyPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyPictureToolStripMenuItem.Click
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()
    End Sub

    Private Sub AddNewPic()
        Dim TargetFileName As String
        Dim AddPicFrm As New AddPictures
        Dim MyPic As Bitmap

        If AddPicFrm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Dim FileName As String = AddPicFrm.NewFileName
            Dim PicName As String = AddPicFrm.NewPicName
            Try
                ' The image is loaded only to check that the chosen file is a readable picture; a
                ' failure stops before anything is copied.
                MyPic = Image.FromFile(FileName)
            Catch ex As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")
                Return
            End Try

            Try
                TargetFileName = Application.StartupPath & "\Spelling\" & PicName
                ' File.Copy without overwrite throws when the target already exists, which is the
                ' "already copied" case. The target name from the dialog later becomes the word to
                ' spell.
                IO.File.Copy(FileName, TargetFileName)
            Catch ex As Exception
                MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
                Return
            End Try
            ' Reading the folder again updates fnames and FileNumbers so navigation reaches the
            ' new picture; FileIdx and the shown picture stay the same.
            fnames = IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "Spelling"))
            FileNumbers = fnames.Length
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        AddNewPic()
    End Sub

    Private Sub AddPicturesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPicturesToolStripMenuItem.Click
        AddNewPic()
    End Sub

    Private Sub BTNPicno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BTNPicno.KeyPress
        ' Only the letters a to z and A to Z are checked; any other key skips straight to the
        ' completion test.
        If ((e.KeyChar >= "a" And e.KeyChar <= "z") Or (e.KeyChar >= "A" And e.KeyChar <= "Z")) Then
            ' Mid is 1-based, so r + 1 is the next expected letter. For example, with "cat", r = 1
            ' and the key 'A', "a" matches, TextName becomes "CA", r becomes 2 and the box shows
            ' "CA*".
            If UCase(Mid(PicName, r + 1, 1)) = UCase(e.KeyChar) Then
                TextName = TextName & UCase(e.KeyChar)
                TextBox1.Text = TextName
                r += 1
                ' One star is added for each letter still untyped, from index r to the end of the
                ' word.
                For i As Integer = r To Me.PicName.Length - 1
                    TextBox1.Text = TextBox1.Text & "*"
                Next i
                Me.Refresh()
                CtlAgent.speakAgent(e.KeyChar)
                Threading.Thread.Sleep(500)
            Else
                CtlAgent.speakAgent("Wrong letter, try again")
                Threading.Thread.Sleep(2000)
            End If

        End If
        BTNPicno.Select()
        ' When all letters are typed, the agent congratulates and the game moves to the next
        ' picture, wrapping to the first after the last.
        If UCase(TextName) = UCase(PicName) Then
            CtlAgent.playAgent("Congratulate")
            Threading.Thread.Sleep(5000)
            CtlAgent.speakAgent("Well done")
            Threading.Thread.Sleep(1000)
            FileIdx = FileIdx + 1
            If (FileIdx > FileNumbers - 1) Then
                FileIdx = 0
            End If
            GetNextPic()
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Clicking the picture has the agent say the current word aloud.
        CtlAgent.speakAgent(PicName)
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        FileIdx = 0
        GetNextPic()
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetSoundFileFrm As New GetSoundFiles
        ' The menu text also records the playback state: "Play Music - On" means nothing is
        ' playing, so a click picks a file and starts it, and any other text stops and closes the
        ' device.
        If mPlay.Text = "Play Music - On" Then
            If Not (GetSoundFileFrm.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                Dim FileName As String = GetSoundFileFrm.NewFileName
                If Not (FileName = Nothing) Then
                    AxMMControl1.FileName = FileName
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
    ''' Same toggle as mPlay_Click; both read and set mPlay.Text, so the button and the menu item
    ''' stay in step.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim GetSoundFileFrm As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If Not (GetSoundFileFrm.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                Dim FileName As String = GetSoundFileFrm.NewFileName
                If Not (FileName = Nothing) Then
                    AxMMControl1.FileName = FileName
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
        ' When notifyCode is 1, the menu text is reset and the device is closed, so the next click
        ' opens a new file instead of stopping.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Opens the help file in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

' Runs a small text editor form: menu items and toolbar buttons edit, open, save and format a rich
' text box, while an agent held in CtlAgent greets the user, announces actions and reads the text
' aloud. Open and Save get a path from the form's dialogs, store it in PathName, and call LoadFile
' or SaveFile only when that path is not empty. On load, Init reads the agent name and the cursor
' file name from two files under the startup folder, and the agent is loaded only after
' TempMSagent has been set. Other menus swap or move the agent, change the cursor and play music
' through a multimedia control.
Imports System.IO
Public Class Myword
    ''' <summary>
    ''' Path shared by Open/Save and LoadFile/SaveFile; it is empty after a cancelled dialog, and
    ''' the two file methods expect it to hold a real path.
    ''' </summary>
    Dim PathName As String
    ' Declare an instance for access to Agent Control functions.
    Dim CtlAgent As New MyAgentFunctions()

    ''' <summary>
    ''' Agent name read by Init and replaced in MSpeechChars_Click; the same name is later passed to
    ''' UnloadAgent, so it must always name the agent that is currently loaded.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String
    Public Sub SaveFile()
        ' You should validate your content before saving.
        Dim myString As String = txtcontent.Text
        ' Create a new file for writing. 
        Dim fs As StreamWriter
        ' CreateText creates the file or overwrites an existing one, so the previous contents are
        ' lost.
        fs = File.CreateText(PathName)
        ' Write your content to file.
        fs.WriteLine(myString)
        fs.Close()
    End Sub

    Public Sub Save()

        ' The local refers to the designer's dialog, so setting it to Nothing below only clears
        ' this reference and the dialog stays with the form.
        Dim dlgSave As SaveFileDialog = SaveFileDialog1

        ' Set the filters you want to see.
        dlgSave.Filter = "Text files (*.txt)|*.txt"

        ' Show the dialog box and check for file name.
        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PathName = dlgSave.FileName
        Else
            ' A cancelled dialog empties PathName, which stops the save below from running.
            PathName = ""
        End If
        dlgSave = Nothing

        If PathName <> "" Then
            ' If they picked a file, try to save it.
            SaveFile()
        End If

    End Sub
    Public Sub LoadFile()
        ' OpenText reads the file as UTF-8 text; a file that is missing or locked throws here, and
        ' no handler catches it.
        Dim st As StreamReader = File.OpenText(PathName)
        ' Retrieve file content.
        txtcontent.Text = st.ReadToEnd()
        st.Close()
    End Sub
    Public Sub Open()

        Dim dlgOpen As OpenFileDialog = OpenFileDialog1

        ' Set dialog properties.
        dlgOpen.DefaultExt = "txt"
        ' A fixed starting folder; if it does not exist, the dialog opens in a default location
        ' instead.
        dlgOpen.InitialDirectory = "C:\My Documents"

        ' Set the filters you want to see.
        dlgOpen.Filter = "Text files (*.txt)|*.txt"

        ' Show the dialog box and check for file name.
        If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PathName = dlgOpen.FileName
        Else
            PathName = ""
        End If
        ' Perform resource cleanup.
        dlgOpen = Nothing

        ' Open the file if a name exists.
        If PathName <> "" Then
            LoadFile()
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' CStr formats the current date and time using the machine's culture settings.
        StatusBar1.Text = CStr(Date.Now)
    End Sub

    Private Sub Myword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init has to run first because loadAgent uses the TempMSagent value that Init sets.
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn word processor")
        ' Blocks the form's thread for 5000 ms before the status bar shows its first timestamp.
        System.Threading.Thread.Sleep(5000)
        StatusBar1.Text = CStr(Date.Now)
    End Sub
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        CtlAgent.speakAgent("Opening a new file")
        txtcontent.Text = ""
    End Sub
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        ' open Dialog
        Call Open()
    End Sub
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Hide keeps the form alive, so the Closed handler and its agent unload do not run here.
        Me.Hide()
    End Sub
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' Save current contents.
        Call Save()
    End Sub
    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Exit the application.
        Application.Exit()

    End Sub
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' Undo last edit.
        txtcontent.Undo()
    End Sub
    Private Sub mnuRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRedo.Click
        ' Redo and SelectionAlignment exist on RichTextBox, so txtcontent is one.
        txtcontent.Redo()
    End Sub
    Private Sub mnuCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCut.Click
        txtcontent.Cut()
    End Sub
    Private Sub mnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopy.Click
        txtcontent.Copy()
    End Sub
    Private Sub mnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaste.Click
        txtcontent.Paste()
    End Sub
    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        txtcontent.SelectAll()
    End Sub
    Private Sub mnuStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusBar.Click
        ' Toggle status bar; update Checked property to reflect status.
        If mnuStatusBar.Checked Then
            mnuStatusBar.Checked = False
            StatusBar1.Hide()
        Else
            mnuStatusBar.Checked = True
            StatusBar1.Show()
        End If
    End Sub
    Private Sub mnuFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFont.Click
        Dim dlgFont As FontDialog = FontDialog1
        If dlgFont.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Sets the font of the whole control, not only the selected text.
            txtcontent.Font = dlgFont.Font
        End If
        dlgFont = Nothing
    End Sub
    Private Sub mnuLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLeft.Click
        ' Left justify the current text selection.
        txtcontent.SelectionAlignment() = HorizontalAlignment.Left
    End Sub
    Private Sub mnuCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCenter.Click
        txtcontent.SelectionAlignment() = HorizontalAlignment.Center
    End Sub
    Private Sub mnuRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRight.Click
        txtcontent.SelectionAlignment() = HorizontalAlignment.Right
    End Sub
    Private Sub bNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bNew.Click
        CtlAgent.speakAgent("Opening a new file")
        txtcontent.Text = ""
    End Sub
    Private Sub bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOpen.Click
        CtlAgent.speakAgent("Opening a existing file")
        Call Open()
    End Sub

    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        CtlAgent.speakAgent("Saving a existing file")
        Call Save()
    End Sub

    Private Sub bCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCopy.Click
        CtlAgent.speakAgent("Copying a text content")
        txtcontent.Copy()

    End Sub

    Private Sub bPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPaste.Click
        CtlAgent.speakAgent("Pasting a text content")
        txtcontent.Paste()

    End Sub

    Private Sub bCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCut.Click
        CtlAgent.speakAgent("Cutting a text content")
        txtcontent.Cut()

    End Sub


    Private Sub bUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bUndo.Click
        CtlAgent.speakAgent("Un doing previous task ")
        txtcontent.Undo()

    End Sub

    Private Sub bRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRedo.Click
        CtlAgent.speakAgent("Re doing previous task ")
        txtcontent.Redo()
    End Sub
    Private Sub bRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRead.Click

        ' In VB, comparing a String with Nothing treats Nothing as "", so an empty box takes this
        ' branch.
        If txtcontent.Text = Nothing Then
            CtlAgent.speakAgent("Enter the text and click")
            System.Threading.Thread.Sleep(1000)
        Else
            ' The whole text is passed to the agent in one call, followed by a fixed 2000 ms
            ' pause.
            CtlAgent.speakAgent(txtcontent.Text)
            System.Threading.Thread.Sleep(2000)
        End If
    End Sub

    Private Sub MSpeechChars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSpeechChars.Click
        ' changing agents

        Dim AgentControl As New MSagents()

        ' Cancel does nothing; any other result moves on to the agent swap.
        If AgentControl.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
        Else
            ' This also catches an empty name, because Nothing equals "" in a VB string
            ' comparison.
            If AgentControl.MSagent = Nothing Then
                ' Do nothing
            Else
                ' unload current 
                CtlAgent.UnloadAgent(TempMSagent) ' unload Agent
                TempMSagent = AgentControl.MSagent ' get new Agent
                CtlAgent.loadAgent(TempMSagent) ' Load Agent
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you alphabets")
            End If
        End If
        ' The pause runs on every path, including a cancelled dialog.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub MyWord_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        ' terminate
        CtlAgent.UnloadAgent(TempMSagent) 'unload Agent
        ' Only a cursor loaded from a file is disposed; the shared default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()

        Me.Close()
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim PlayMusic As New GetSoundFiles
        Dim MusticFName As String
        ' The menu text is the play-state flag: "On" means nothing is playing and the next click
        ' picks a file; "Off" means the next click stops the music.
        If mPlay.Text = "Play Music - On" Then
            If (PlayMusic.ShowDialog <> DialogResult.Cancel) Then
                MusticFName = PlayMusic.NewFileName
                If MusticFName = Nothing Then
                    Exit Sub
                Else
                    AxMMControl1.FileName = MusticFName
                    ' The device must be opened with FileName set before Play is sent; stopping
                    ' sends stop and then Close.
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

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When Done reports notify code 1, the menu text returns to "On" and the device is closed,
        ' so the next click starts from a clean state.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub

    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim CursorControl As New MyCursors()
        If CursorControl.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
        Else
            ' The chosen file name is looked up under the MyCursors folder of the startup path; an
            ' empty name leaves the current cursor unchanged.
            TempCursor = CursorControl.NewCursor ' get new Cursor
            If TempCursor = Nothing Then
            Else
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click

        Dim MoveAgent As New MoveAgent()

        Dim TempLocX, TempLocY As Integer
        If MoveAgent.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
        Else
            TempLocX = MoveAgent.TempLocX 'get new  X coord
            TempLocY = MoveAgent.TempLocY ' get new Y Coord

            ' Coordinates come straight from the dialog's fields and are not checked here.
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If

    End Sub
    Private Sub Init()
        Dim AgentCookie, CursorCookie As FileStream
        Dim Mline, Cline As String
        ' OpenOrCreate creates an empty file if none exists, so the first run reads an empty
        ' stream instead of failing.
        AgentCookie = New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim AgentReader As StreamReader = New StreamReader(AgentCookie)
        CursorCookie = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim CursorReader As StreamReader = New StreamReader(CursorCookie)
        Try
            AgentReader.BaseStream.Seek(0, SeekOrigin.Begin)
            ' ReadLine returns Nothing on an empty file, and the check below then uses the fixed
            ' default agent name.
            Mline = AgentReader.ReadLine()
            AgentCookie.Close()
            AgentReader.Close()
            TempMSagent = Mline ' get the MSagent name
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            ' A failure here closes the form while it is still loading.
            Me.Close()
        End Try

        Try
            CursorReader.BaseStream.Seek(0, SeekOrigin.Begin)
            Cline = CursorReader.ReadLine()
            ' If the cookie is empty, the path ends at the MyCursors folder itself, Cursor cannot
            ' load it, and the catch falls back to the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & Cline)
            CursorCookie.Close()
            CursorReader.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CursorCookie.Close()
        End Try
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        ' Opens a compiled help file expected in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub bSpell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

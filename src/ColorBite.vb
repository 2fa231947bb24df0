' A 40 by 40 grid of small buttons is built when the form loads, and clicking any square paints it
' with the colour picked last from the palette buttons. Init must run first: it reads the saved
' agent name and cursor file name from two files under System Files, and the agent is then loaded
' and greets the user. Selcolor, TempMSagent and the letters array are shared across handlers.
' Menu items and toolstrip buttons open dialogs to swap the agent, move it, change the cursor or
' play music through AxMMControl1, and closing the form says goodbye and unloads the agent.
Imports System.IO

Public Class ColorBite

    'Declare variable and array
    Private letters(1600) As Button
    ''' <summary>
    ''' One-based position of the last clicked square, so a click on letters(0) stores 1.
    ''' </summary>
    Private ButtonIndex As Integer
    ''' <summary>
    ''' Colour that Button_Click applies to a square; load sets it to Lime and each palette handler
    ''' replaces it.
    ''' </summary>
    Private Selcolor As Color
    Private CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the agent currently loaded; UnloadAgent is given this value, so it must be updated
    ''' whenever a different agent is loaded.
    ''' </summary>
    Private TempMSagent As String
    ''' <summary>
    ''' File name, relative to the MyCursors folder, of the cursor last chosen from the cursor
    ''' dialog.
    ''' </summary>
    Private TempCursor As String

    ''' <summary>
    ''' Init has to come before loadAgent because it is what fills TempMSagent; the three second
    ''' sleep blocks the UI thread before the grid is built.
    ''' </summary>
    Private Sub ColorBite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with colors")
        CtlAgent.speakAgent("Select the color and click on squares")
        Threading.Thread.Sleep(3000)
        Dim i, j, x, y As Integer
        ' Top-left corner of the grid in form coordinates; each button is 16 by 16, so squares
        ' touch with no gap.
        x = 20
        y = 30


        ' j counts columns from 1 to 40 within the current row, while i is the array index across
        ' all rows.
        j = 1
        i = 0

        Do
            letters(i) = New Button()
            letters(i).Size = New Size(16, 16)
            letters(i).Location = New Point(x, y)
            letters(i).Font = New Font(letters(i).Font, FontStyle.Bold)
            AddHandler letters(i).Click, AddressOf Button_Click
            Me.Controls.Add(letters(i))
            j = j + 1
            x = x + 16 'Horizontal
            ' Worked trace: button i=39 sits at x=644, then j becomes 41 and x 660, so the row
            ' wraps to x=20, y=46 and button i=40 starts the second row; the last button, i=1599,
            ' ends at (644, 654).
            If (j > 40) Then
                j = 1
                x = 20
                y = y + 16 'Vertical
            End If
            i = i + 1
        Loop Until i > 1599
        ' Lime is the starting colour, the same one Button18 selects.
        Selcolor = Color.Lime
        
    End Sub

    ''' <summary>
    ''' Finds the clicked square by comparing references against all 1600 buttons; this handler is
    ''' only attached to grid buttons at load, so a match is found on every click.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer = 0
        Dim TempButton As Button = Nothing
        Do
            If sender Is letters(i) Then
                TempButton = letters(i)
                ButtonIndex = i + 1
            End If
            i = i + 1
        Loop While i <= 1599
        TempButton.BackColor = Selcolor
    End Sub

    ''' <summary>
    ''' Every palette handler follows this pattern: set Selcolor, have the agent speak the colour
    ''' name, then block the form for one second.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Selcolor = Color.Black
        CtlAgent.speakAgent("Black")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Selcolor = Color.White
        CtlAgent.speakAgent("White")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Selcolor = Color.Brown
        CtlAgent.speakAgent("Brown")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Selcolor = Color.Red
        CtlAgent.speakAgent("Red")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Selcolor = Color.DarkOrange
        CtlAgent.speakAgent("Orange")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Selcolor = Color.Gold
        CtlAgent.speakAgent("Gold")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Selcolor = Color.Green
        CtlAgent.speakAgent("Green")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Selcolor = Color.Cyan
        CtlAgent.speakAgent("Cyan")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Selcolor = Color.Blue
        CtlAgent.speakAgent("Blue")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Selcolor = Color.Violet
        CtlAgent.speakAgent("Violet")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Selcolor = Color.Purple
        CtlAgent.speakAgent("Purple")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Selcolor = Color.Magenta
        CtlAgent.speakAgent("Magenta")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Selcolor = Color.Pink
        CtlAgent.speakAgent("Pink")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Selcolor = Color.Crimson
        CtlAgent.speakAgent("Crimson")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Selcolor = Color.Orchid
        CtlAgent.speakAgent("Orchid")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Selcolor = Color.Indigo
        CtlAgent.speakAgent("Indigo")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Selcolor = Color.SkyBlue
        CtlAgent.speakAgent("Sky Blue")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Selcolor = Color.Lime
        CtlAgent.speakAgent("Lime")
        Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' OpenOrCreate makes an empty file when one is missing, so a first run reads no line and falls
    ''' back to the defaults below instead of failing to open.
    ''' </summary>
    Private Sub Init()
        Dim FsAgent As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim srAgent As New StreamReader(FsAgent)
        Dim FsCursor As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim srCursor As New StreamReader(FsCursor)
        Dim TempLine As String
        Dim CursorLine As String
        Try
            srAgent.BaseStream.Seek(0, SeekOrigin.Begin)
            TempLine = srAgent.ReadLine()
            FsAgent.Close()
            srAgent.Close()
            TempMSagent = TempLine
            ' ReadLine returns Nothing on an empty file, which is what triggers the Merlin
            ' default.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any error reading the agent file ends the form after the message.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            ' If the cursor file is empty, CursorLine is Nothing and the path names only the
            ' folder; the Cursor constructor then throws and the catch falls back to the default
            ' cursor.
            srCursor.BaseStream.Seek(0, SeekOrigin.Begin)
            CursorLine = srCursor.ReadLine()
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + CursorLine)
            FsCursor.Close()
            srCursor.Close()
        Catch ex As Exception
            FsCursor.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The old agent is unloaded before the new one is loaded, keeping TempMSagent equal to the
    ''' loaded agent; a cancelled dialog leaves the agent as it was.
    ''' </summary>
    Private Sub MSpeechChars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSpeechChars.Click
        Dim frmagent As New MSagents
        Dim agentName As String
        If frmagent.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            agentName = frmagent.MSagent
            ' In Visual Basic a string compared with Nothing is treated as an empty string, so an
            ' empty name is skipped as well as a missing one.
            If (agentName <> Nothing) Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = agentName
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' The five second sleep gives the goodbye speech time to play before the agent is unloaded;
    ''' the cursor is disposed only when a file cursor replaced the default.
    ''' </summary>
    Private Sub ColorBite_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveagent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim frmMoveAgent As New MoveAgent
        Dim LocX, LocY As Integer
        ' The coordinates are only read when the dialog was not cancelled.
        If frmMoveAgent.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            LocX = frmMoveAgent.TempLocX
            LocY = frmMoveAgent.TempLocY
            CtlAgent.MoveAgent(LocX, LocY)
        End If
    End Sub

    Private Sub mcursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mcursor.Click
        Dim TmpCursor As New MyCursors
        ' A chosen cursor file replaces the form cursor at once; an empty or missing name leaves
        ' the current cursor.
        If TmpCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = TmpCursor.NewCursor
            If (TempCursor <> Nothing) Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' The menu caption doubles as the playback state: "Play Music - On" means nothing is open, so
    ''' a click asks for a file, while any other caption stops and closes the device.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim TmpFileName As New GetSoundFiles
        Dim FileName As String
        If mPlay.Text = "Play Music - On" Then
            If TmpFileName.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                FileName = TmpFileName.NewFileName
                If FileName <> Nothing Then
                    AxMMControl1.FileName = FileName
                    ' The device must be opened on the file before Play can start it.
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
    ''' When notifyCode is 1 the caption goes back to On and the device is closed, so the next click
    ''' asks for a new file again.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If (e.notifyCode = 1) Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub mHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mHelp.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same toggle as the mPlay menu item and it reads and writes mPlay.Text, so both controls
    ''' share one playback state.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim TmpFileName As New GetSoundFiles
        Dim FileName As String
        If mPlay.Text = "Play Music - On" Then
            If TmpFileName.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                FileName = TmpFileName.NewFileName
                If FileName <> Nothing Then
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
    ''' Opens the same help file as the mHelp menu item.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same cursor change as the mcursor menu item; both store the choice in TempCursor.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim TmpCursor As New MyCursors
        If TmpCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = TmpCursor.NewCursor
            If (TempCursor <> Nothing) Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same agent swap as the MSpeechChars menu item, including unloading the old agent first.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim frmagent As New MSagents
        Dim agentName As String
        If frmagent.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            agentName = frmagent.MSagent
            If (agentName <> Nothing) Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = agentName
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Resets all 1600 squares to white; Selcolor keeps its value, so painting continues with the
    ''' last picked colour.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim i As Integer = 0
        Do
            letters(i).BackColor = Color.White
            i = i + 1
        Loop Until i > 1599
    End Sub
End Class

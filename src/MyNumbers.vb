' Runs a children's number-learning window in which an animated character greets the child, speaks
' numbers and says goodbye, all through the CtlAgent helper. The integer StartNum is the only
' paging state: the next/previous handlers shift it by ten and GetNextNumbers redraws ten buttons
' from it. Each number button speaks its own caption. Init must run before the character is
' loaded, because it reads the character name and cursor file name from files under the startup
' path. Toolbar buttons and menu items share handlers for changing the cursor or character,
' toggling background music and opening help.
Imports System.IO
Public Class MyNumbers
    Private CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent holds the name of the character currently loaded, so it can be unloaded before a
    ''' new one is loaded and again when the form closes.
    ''' </summary>
    Private TempMSagent, TempCursor As String
    ''' <summary>
    ''' First number of the visible page of ten; the paging methods keep it at 1, 11, 21 … 91.
    ''' </summary>
    Private StartNum As Integer
    ''' <summary>
    ''' Says goodbye and waits five seconds on the UI thread so the speech can play before the
    ''' character is unloaded.
    ''' </summary>
    Private Sub MyNumbers_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A cursor built from a file is disposed here; the shared default cursor is left alone.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub
    Private Sub MyNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init sets TempMSagent, so it has to come before loadAgent on the next line.
        Call Init()

        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn numbers together and have fun with numbers")
        System.Threading.Thread.Sleep(5000)
        StartNum = 1
        GetNextNumbers()
    End Sub
    ''' <summary>
    ''' Relies on implicit Integer-to-String conversion; for StartNum = 11 the captions read 11
    ''' through 20.
    ''' </summary>
    Private Sub GetNextNumbers()
        Button1.Text = StartNum + 0
        Button2.Text = StartNum + 1
        Button3.Text = StartNum + 2
        Button4.Text = StartNum + 3
        Button5.Text = StartNum + 4
        Button6.Text = StartNum + 5
        Button7.Text = StartNum + 6
        Button8.Text = StartNum + 7
        Button9.Text = StartNum + 8
        Button10.Text = StartNum + 9

    End Sub
    ''' <summary>
    ''' Steps back one page and wraps from the first page to the last: 1 - 10 = -9, which is below
    ''' zero, so StartNum becomes 91 (91 to 100).
    ''' </summary>
    Private Sub SetLastNum()
        StartNum = StartNum - 10
        If StartNum < 0 Then
            StartNum = 91
        End If
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        SetNextNum()
        GetNextNumbers()
    End Sub
    ''' <summary>
    ''' Steps forward one page and wraps from the last page to the first: 91 + 10 = 101, which is
    ''' above 100, so StartNum returns to 1.
    ''' </summary>
    Private Sub SetNextNum()
        StartNum = StartNum + 10
        If StartNum > 100 Then
            StartNum = 1
        End If

    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        SetLastNum()
        GetNextNumbers()
    End Sub
    Private Sub ButtonNxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNxt.Click
        SetNextNum()
        GetNextNumbers()
    End Sub
    Private Sub ButtonPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrv.Click
        SetLastNum()
        GetNextNumbers()
    End Sub
    Private Sub Init()
        ' OpenOrCreate creates an empty file when it is missing, so opening does not fail on a
        ' first run.
        Dim fsMSagent As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim xr As New StreamReader(fsMSagent)
        Dim MSagent As String
        Dim fsTempCursor As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim xrCursor As New StreamReader(fsTempCursor)
        Dim CursorCookie As String
        Try
            xr.BaseStream.Seek(0, SeekOrigin.Begin)
            ' Only the first line is read; an empty file makes ReadLine return Nothing, and the
            ' default character name is used instead.
            MSagent = xr.ReadLine()
            fsMSagent.Close()
            xr.Close()

            TempMSagent = MSagent
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            xrCursor.BaseStream.Seek(0, SeekOrigin.Begin)
            CursorCookie = xrCursor.ReadLine()
            ' The first line of the cursor file names a file in the MyCursors folder; if it is
            ' missing or unreadable the constructor throws and the catch falls back to the default
            ' cursor.
            Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & CursorCookie)
            fsTempCursor.Close()
            xrCursor.Close()
        Catch ex As Exception
            fsTempCursor.Close()
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Call GetNewCursor()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Call GetNewCursor()
    End Sub
    ''' <summary>
    ''' Shows the cursor picker and applies the chosen file to this form only; Cancel, or a choice
    ''' that is Nothing or empty, leaves the cursor unchanged.
    ''' </summary>
    Private Sub GetNewCursor()
        Dim myCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        System.Threading.Thread.Sleep(2000)
        If (myCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            TempCursor = myCursor.NewCursor
            ' A VB string compared with Nothing treats Nothing and "" alike, so both skip loading.
            If TempCursor <> Nothing Then
                Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Swaps the animated character chosen in the picker.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim MSagents As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)
        If (MSagents.ShowDialog() <> Windows.Forms.DialogResult.Cancel) Then
            If MSagents.MSagent <> Nothing Then
                ' Unloads before TempMSagent is overwritten, since afterwards the old character's
                ' name would be gone.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you numbers")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Call GetNewAgent()
    End Sub
    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Call getNewAgent()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Jumps straight back to the first page, 1 to 10.
        StartNum = 1
        GetNextNumbers()
    End Sub

    ''' <summary>
    ''' Each number button speaks its caption, which is the number set by GetNextNumbers, then
    ''' pauses a second.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CtlAgent.speakAgent(Button1.Text)
        System.Threading.Thread.Sleep(1000)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CtlAgent.speakAgent(Button2.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CtlAgent.speakAgent(Button3.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CtlAgent.speakAgent(Button4.Text)
        System.Threading.Thread.Sleep(1000)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CtlAgent.speakAgent(Button5.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CtlAgent.speakAgent(Button6.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        CtlAgent.speakAgent(Button7.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        CtlAgent.speakAgent(Button8.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        CtlAgent.speakAgent(Button9.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        CtlAgent.speakAgent(Button10.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Acts as a toggle that reads mPlay's caption as the play state: with "On" it asks for a sound
    ''' file, opens and plays it, and switches the caption to "Off"; otherwise it stops and closes
    ''' the device and sets the caption back to "On".
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim mySoundFiles As New GetSoundFiles
        Dim strSoundFile As String
        If mPlay.Text = "Play Music - On" Then
            If (mySoundFiles.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then
                strSoundFile = mySoundFiles.NewFileName
                If strSoundFile <> Nothing Then
                    Me.AxMMControl1.FileName = strSoundFile
                    ' The multimedia control has to be opened on the file before Play is issued.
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

    ''' <summary>
    ''' Same toggle as ToolStripButton3, reached from the menu item; both change mPlay's caption, so
    ''' the two stay in step.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim mySoundFiles As New GetSoundFiles
        Dim strSoundFile As String
        If mPlay.Text = "Play Music - On" Then
            If (mySoundFiles.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then
                strSoundFile = mySoundFiles.NewFileName
                If strSoundFile <> Nothing Then
                    Me.AxMMControl1.FileName = strSoundFile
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

    ''' <summary>
    ''' When a command completes with notify code 1, the caption goes back to "On" and the device
    ''' closes, so the next click starts a new selection instead of trying to stop.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the compiled help file that sits next to the executable.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

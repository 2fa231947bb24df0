' Draws an analog clock into an offscreen 376x376 bitmap on each timer tick and shows it in
' ClockI, in one of three modes chosen by option buttons: whole-hour steps, five-minute steps, or
' the live system time with a second hand. The option handlers set the flags and starting counters
' that Timer1_Elapsed reads and advances. At load, Init reads the saved agent name and cursor file
' from cookie files under the startup folder, and only then is the agent loaded and made to greet.
' Menu and toolbar handlers open dialogs to change the agent, its position, the cursor, or the
' music played through the multimedia control.
Imports System.IO


Public Class Clock
    ''' <summary>
    ''' The hand and centre images are loaded from the startup folder when the form is constructed,
    ''' so a missing image file stops the form from being created.
    ''' </summary>
    Public MinuteP As New System.Drawing.Bitmap(Path.Combine(Application.StartupPath, "minute.bmp"))
    Public SecondP As New System.Drawing.Bitmap(Path.Combine(Application.StartupPath, "second.bmp"))
    Public HourP As New System.Drawing.Bitmap(Path.Combine(Application.StartupPath, "hour.bmp"))
    Public CenterP As New System.Drawing.Bitmap(Path.Combine(Application.StartupPath, "center.bmp"))
    ''' <summary>
    ''' This is the reusable canvas that Graph draws into. It is 376 pixels square, so every hand
    ''' pivots at 188,188.
    ''' </summary>
    Public TMPIMG As New System.Drawing.Bitmap(376, 376)
    Public Graph As Drawing.Graphics = Drawing.Graphics.FromImage(TMPIMG)
    ''' <summary>
    ''' The option handlers set exactly one of these flags to True. Each flag selects one drawing
    ''' block in Timer1_Elapsed.
    ''' </summary>
    Dim HourFlag As Boolean, MinFlag As Boolean, SecFlag As Boolean
    ''' <summary>
    ''' HourInc and MinInc are the hour and minute counters for the two stepping modes. TmpHour
    ''' holds the 12-hour value shown in live mode.
    ''' </summary>
    Dim HourInc As Integer, MinInc As Integer, TmpHour As Integer
    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String
    Dim TempCursor As String

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Draws one frame at once so ClockI is not blank before the first tick. All flags are
        ' still False here, so this frame shows only the background and the centre cap.
        Timer1_Elapsed(Nothing, Nothing)
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        SecFlag = True
        ' Init must run before loadAgent because it is what fills TempMSagent.
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with clock")
        System.Threading.Thread.Sleep(5000)

    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        ' The background is redrawn first on every tick to erase the previous hands, because
        ' TMPIMG is reused.
        Graph.DrawImage(ClockI.BackgroundImage, 0, 0, 376, 376)

        If HourFlag Then
            ' Each hand is drawn the same way: move the origin to the centre, rotate, draw at a
            ' fixed offset, then reset so the next hand starts untransformed. The -90 shifts the
            ' angle so that hour 3 gives 0° (the +x direction) and hour 12 gives 270°.
            Graph.TranslateTransform(188, 188)
            Graph.RotateTransform(-90 + HourInc * 30)
            Graph.DrawImage(HourP, -13, -13)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            Graph.RotateTransform(-90 + MinInc * 6)
            Graph.DrawImage(MinuteP, -13, -13)
            Graph.ResetTransform()
            ' The label shows the hour that was just drawn, and the counter then advances,
            ' wrapping 12 back to 1. In this mode MinInc stays 0, so the minute hand points at 12.
            DispBTN.Text = HourInc & ":00:00"
            HourInc = HourInc + 1
            If HourInc > 12 Then HourInc = 1
        End If

        If MinFlag Then
            Graph.TranslateTransform(188, 188)
            ' The hour hand moves partway toward the next hour. For example, HourInc 6 and MinInc
            ' 30 give (6 + 0.5) * 30 - 90 = 105°.
            Graph.RotateTransform(-90 + (HourInc + MinInc / 60) * 30)
            Graph.DrawImage(HourP, -13, -13)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            Graph.RotateTransform(-90 + MinInc * 6)
            Graph.DrawImage(MinuteP, -13, -13)
            Graph.ResetTransform()
            ' When MinInc is 60, the minute hand sits at 12 but HourInc has not advanced yet, so
            ' the label shows the next hour. For example, 6 becomes 7:00:00, and 12 becomes
            ' 1:00:00.
            If MinInc = 60 Then
                DispBTN.Text = HourInc Mod 12 + 1 & ":" & "00" & ":00"
            Else
                DispBTN.Text = HourInc & ":" & MinInc & ":00"
            End If
            MinInc = MinInc + 5
            ' Going past 60 resets the minutes to 5 and advances the hour. The sequence runs 6:05
            ' … 6:55, 7:00, then 7:05.
            If MinInc > 60 Then
                MinInc = 5
                HourInc = HourInc Mod 12 + 1
            End If
        End If

        If SecFlag Then
            Graph.TranslateTransform(188, 188)
            ' Now.Hour runs from 0 to 23, and the rotation simply wraps past 360°. For example,
            ' 15:30 gives 15.5 * 30 - 90 = 375°, which is the same as 3:30.
            Graph.RotateTransform(-90 + (Now.Hour + Now.Minute / 60) * 30)
            Graph.DrawImage(HourP, -13, -13)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            Graph.RotateTransform(-90 + Now.Minute * 6)
            Graph.DrawImage(MinuteP, -13, -13)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            Graph.RotateTransform(-90 + Now.Second * 6)
            Graph.DrawImage(SecondP, -13, -13)
            Graph.ResetTransform()
            TmpHour = Now.Hour
            ' Hours 13 to 23 become 1 to 11, while hour 0 stays 0 and hour 12 stays 12. Minutes
            ' and seconds are shown without zero padding.
            If TmpHour > 12 Then TmpHour = TmpHour - 12
            DispBTN.Text = TmpHour & ":" & Now.Minute & ":" & Now.Second
        End If

        ' The centre cap is drawn last so that it covers the pivots of all the hands.
        Graph.TranslateTransform(188, 188)
        Graph.DrawImage(CenterP, -18, -18)
        Graph.ResetTransform()
        ClockI.Image = TMPIMG

    End Sub

    Private Sub OpHour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpHour.CheckedChanged
        ' Hour mode restarts at 1:00 with the minute hand at 12.
        HourFlag = True : MinFlag = False : SecFlag = False
        HourInc = 1 : MinInc = 0

    End Sub

    Private Sub OpMin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpMin.CheckedChanged
        HourFlag = False : MinFlag = True : SecFlag = False
        ' Minute mode restarts at 6:05.
        HourInc = 6 : MinInc = 5
    End Sub

    Private Sub OpSec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpSec.CheckedChanged
        ' Live mode reads Now on every tick, so it needs no counters.
        HourFlag = False : MinFlag = False : SecFlag = True

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim MefrmS As New MSagents
        ' The agent changes only if the dialog is not cancelled and returns a name. The old agent
        ' is unloaded before the new one is loaded. The sleep below runs in every case.
        If MefrmS.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If MefrmS.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MefrmS.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Lets have fun with catching alphabets")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Clock_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A custom cursor loaded from file is disposed on close, but the shared default cursor is
        ' left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim CursorLoc As New MoveAgent
        ' The new agent position comes from the dialog's TempLocX and TempLocY values.
        If CursorLoc.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Dim LocX As Integer = CursorLoc.TempLocX
            Dim LocY As Integer = CursorLoc.TempLocY
            CtlAgent.MoveAgent(LocX, LocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim MefrmC As New MyCursors
        If MefrmC.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MefrmC.NewCursor
            If TempCursor <> Nothing Then
                ' The chosen cursor file is loaded from the MyCursors folder. This handler does
                ' not write the name back to CursorCookie.dat.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim MGetSoundfiles As New GetSoundFiles
        ' The menu caption doubles as the playback state. "On" means nothing is playing, so a
        ' click asks for a file; any other caption stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If MGetSoundfiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim TempFilename As String = MGetSoundfiles.NewFileName
                If TempFilename <> Nothing Then
                    AxMMControl1.FileName = TempFilename
                    ' The device must be opened with the file name set before Play is issued.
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
        ' When the control reports notify code 1, the caption is reset and the device closed, so
        ' the next click starts a new file selection.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate creates an empty cookie file if none exists. ReadLine on an empty file
        ' returns Nothing, which falls back to Merlin below.
        Dim TmpFS As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim TmpSR As New StreamReader(TmpFS)
        Dim TmpFSCursor As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim TmpSRCursor As New StreamReader(TmpFSCursor)
        Try
            TmpSR.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim AgentName As String = TmpSR.ReadLine()
            TmpFS.Close() : TmpSR.Close()
            TempMSagent = AgentName
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch exp As Exception
            ' Init is called from the Load handler, so this closes the form while it is still
            ' loading.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            TmpSRCursor.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim CursorName As String = TmpSRCursor.ReadLine()
            ' If the stored name is missing or cannot be loaded as a cursor, the catch block falls
            ' back to the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & CursorName)
            TmpFSCursor.Close() : TmpSRCursor.Close()

        Catch exp As Exception
            Me.Cursor = Cursors.Default
            TmpFSCursor.Close()
        End Try

    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' This toolbar button repeats the mPlay toggle and shares its state through mPlay.Text, so
        ' the menu and toolbar stay in step.
        Dim MGetSoundfiles As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If MGetSoundfiles.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim TempFilename As String = MGetSoundfiles.NewFileName
                If TempFilename <> Nothing Then
                    AxMMControl1.FileName = TempFilename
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

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' This toolbar button repeats mSpeechChar_Click step for step.
        Dim MefrmS As New MSagents
        If MefrmS.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If MefrmS.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MefrmS.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Lets have fun with catching alphabets")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' This toolbar button repeats mCursor_Click step for step.
        Dim MefrmC As New MyCursors
        If MefrmC.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MefrmC.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
End Class

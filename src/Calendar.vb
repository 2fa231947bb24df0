''' <summary>
''' A calendar-learning form that shows dates as long text and hands that text, plus the captions of
''' the day and month buttons, to a shared agent helper to be spoken. The field CtlAgent and the
''' character name in TempMSagent are shared by every handler. Load must run Init first so that a
''' character name exists before loadAgent. That name is swapped through the character dialog and
''' unloaded on close. The menu items and toolbar buttons for cursor, character, music and help run
''' the same logic, and the music state lives in the text of the mPlay menu item.
''' </summary>
Public Class Calendar
    ''' <summary>
    ''' One helper instance serves every handler, so each character loaded through it is later
    ''' unloaded through the same object.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent holds the name of the character currently loaded: Init sets it, the character
    ''' dialog replaces it, and UnloadAgent receives it. TempCursor keeps the last cursor file name
    ''' chosen and is only written here.
    ''' </summary>
    Dim TempMSagent As String, TempCursor As String
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        ' When a range is selected, only its first day is used, and .Date drops any time part.
        Dim dtmSelected As Date = MonthCalendar1.SelectionRange.Start.Date
        ' The pattern gives the full weekday name, a comma, the full month name, the day without a
        ' leading zero, a comma and a four-digit year, with no space after either comma.
        TextBox1.Text = Format(dtmSelected, "dddd,MMMM d,yyyy")
        CtlAgent.speakAgent(TextBox1.Text)
        ' Sleep blocks the UI thread for three seconds, so the form neither repaints nor takes
        ' clicks until it ends.
        System.Threading.Thread.Sleep(3000)
    End Sub
    Private Sub Calendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The icon path is relative to the startup folder, so a missing file throws inside Load.
        Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")
        ' Init must come before loadAgent because it fills TempMSagent, falling back to "Merlin"
        ' when the cookie file is empty.
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Click on calendar, days and months to learn calendar")
        System.Threading.Thread.Sleep(3000)
        ' Return the current date.
        Dim dtmCurrent As Date = Today
        ' Today is shown in the same pattern DateChanged uses, but only in the text box; the
        ' calendar selection is left as it is.
        TextBox1.Text = Format(dtmCurrent, "dddd,MMMM d,yyyy")
        ' Both button panels stay hidden until one of the day or month check boxes is clicked.
        monthsBox.Visible = False
        Daysbox.Visible = False
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim Agent As New MSagents
        If (Agent.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            ' In VB, a String compared with Nothing also matches the empty string, so both a null
            ' and an empty name keep the current character.
            If (Agent.MSagent <> Nothing) Then
                ' The old character is unloaded before TempMSagent is overwritten, and the new
                ' name is stored before loading, so the close handler later unloads the character
                ' actually in use.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = Agent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        ' This pause runs even when the dialog was cancelled.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub Calendar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The farewell is played and spoken before the character is unloaded, and the five-second
        ' sleep holds the closing form while it runs.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Cursors.Default is a shared system cursor, so only a cursor created from a file is
        ' disposed.
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MaForm As New MoveAgent
        ' The coordinates from the dialog are passed on unchanged, with no range check here.
        If (MaForm.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            Dim LocX As Integer = MaForm.TempLocX
            Dim LocY As Integer = MaForm.TempLocY
            CtlAgent.MoveAgent(LocX, LocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim MyForm As New MyCursors
        If (MyForm.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            TempCursor = MyForm.NewCursor
            ' The empty-or-null check works as for the character name. The file name is resolved
            ' under the MyCursors folder, and a file that cannot be loaded as a cursor throws here
            ' without a Catch.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim MyForm As New GetSoundFiles
        ' The caption doubles as the play state: "On" means nothing is playing and a click offers
        ' a file, and "Off" means a click stops playback. ToolStripButton3 reads and writes this
        ' same caption, so both controls stay in step.
        If mPlay.Text = "Play Music - On" Then
            If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim TempFileName As String = MyForm.NewFileName
                If TempFileName <> Nothing Then
                    Me.AxMMControl1.FileName = TempFileName
                    ' The multimedia control must open the file before Play can start it.
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            ' Stopping and then closing frees the device, so the next Open can load a different
            ' file.
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Only notify code 1 resets the caption and closes the device; any other code leaves the
        ' "Off" state in place.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty file on first run; ReadLine then returns Nothing and the
        ' default character is used.
        Dim msAgent As New IO.FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim msCursor As IO.FileStream
        Dim myReader As New IO.StreamReader(msAgent)
        ' Both cookie files are opened before either Try, so a failure to open them is not caught
        ' by the handlers below.
        msCursor = New IO.FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim myReaderCursor As New IO.StreamReader(msCursor)
        Dim tempLine As String, cursorLine As String
        Try
            myReader.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            tempLine = myReader.ReadLine
            msAgent.Close()
            myReader.Close()
            TempMSagent = tempLine
            ' Only Nothing gets the default, so a file whose first line is blank leaves
            ' TempMSagent as an empty string.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any read failure shows the message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            myReaderCursor.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            cursorLine = myReaderCursor.ReadLine
            ' With an empty cookie file, cursorLine is Nothing and the path becomes the folder
            ' itself, so the Cursor constructor fails and the Catch restores the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + cursorLine)
            msCursor.Close()
            myReaderCursor.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The cursor file is closed on the failure path too, so it is not left open for the
            ' form's lifetime.
            msCursor.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The box works as a momentary button. When checked, it shows the days panel and speaks once.
    ''' Resetting Checked to False at the end raises this handler again with Checked False, which
    ''' only repeats the panel switch and then sets False with no further change. The other box is
    ''' always left unchecked, so clearing it raises no event.
    ''' </summary>
    Private Sub DayChkBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DayChkBox.CheckedChanged
        MonthChkBox.Checked = False
        monthsBox.Visible = False
        Daysbox.Visible = True
        If DayChkBox.Checked Then
            CtlAgent.speakAgent("There are 7 days in a week")
        End If
        DayChkBox.Checked = False
    End Sub
    ''' <summary>
    ''' Mirrors the day box: it shows the months panel, speaks once when checked, then resets itself
    ''' through a second, silent call.
    ''' </summary>
    Private Sub MonthChkBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthChkBox.CheckedChanged
        DayChkBox.Checked = False
        monthsBox.Visible = True
        Daysbox.Visible = False
        If MonthChkBox.Checked Then
            CtlAgent.speakAgent("There are 12 months in a year")
        End If
        MonthChkBox.Checked = False
    End Sub
    ''' <summary>
    ''' Each day button speaks its own caption, so the spoken word is set by the button text in the
    ''' designer. The half-second sleep blocks further clicks briefly.
    ''' </summary>
    Private Sub DayBTN01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN01.Click
        CtlAgent.speakAgent(DayBTN01.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN02.Click
        CtlAgent.speakAgent(DayBTN02.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN03.Click
        CtlAgent.speakAgent(DayBTN03.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN04.Click
        CtlAgent.speakAgent(DayBTN04.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN05.Click
        CtlAgent.speakAgent(DayBTN05.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN06.Click
        CtlAgent.speakAgent(DayBTN06.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub DayBTN07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBTN07.Click
        CtlAgent.speakAgent(DayBTN07.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    ''' <summary>
    ''' The twelve month buttons follow the same caption-speaking pattern as the day buttons.
    ''' </summary>
    Private Sub MonthBTN01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN01.Click
        CtlAgent.speakAgent(MonthBTN01.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN02.Click
        CtlAgent.speakAgent(MonthBTN02.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN03.Click
        CtlAgent.speakAgent(MonthBTN03.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN04.Click
        CtlAgent.speakAgent(MonthBTN04.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN05.Click
        CtlAgent.speakAgent(MonthBTN05.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN06.Click
        CtlAgent.speakAgent(MonthBTN06.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN07.Click
        CtlAgent.speakAgent(MonthBTN07.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN08.Click
        CtlAgent.speakAgent(MonthBTN08.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN09.Click
        CtlAgent.speakAgent(MonthBTN09.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN10.Click
        CtlAgent.speakAgent(MonthBTN10.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN11.Click
        CtlAgent.speakAgent(MonthBTN11.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MonthBTN12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthBTN12.Click
        CtlAgent.speakAgent(MonthBTN12.Text)
        System.Threading.Thread.Sleep(500)
    End Sub
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help file is expected in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' This repeats mPlay_Click but still reads and writes mPlay.Text, so the toolbar and the menu
    ''' share one play state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim MyForm As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If MyForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim TempFileName As String = MyForm.NewFileName
                If TempFileName <> Nothing Then
                    Me.AxMMControl1.FileName = TempFileName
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Same cursor selection as mCursor_Click, including the two-second pause even on cancel.
        Dim MyForm As New MyCursors
        If (MyForm.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            TempCursor = MyForm.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Same character swap as mSpeechChar_Click: the old character is unloaded, then the new
        ' name is stored and loaded.
        Dim Agent As New MSagents
        If (Agent.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel) Then
            If (Agent.MSagent <> Nothing) Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = Agent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the same help file as MnuHelp_Click.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
End Class

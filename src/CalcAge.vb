' Calculates a person's age in years and months from a birth date entered in three numeric
' controls, and also drives an animated agent character through CtlAgent. It plays sound files
' through an MCI control and lets the user swap the cursor and the agent. On load, Init reads the
' agent name and the cursor file name from the first line of two files under System Files. The
' greeting runs only after that. TempMSagent is shared by the load, switch and close handlers, so
' the agent being unloaded is always the one last loaded. Menu items and toolbar buttons run the
' same logic, and mPlay.Text holds the playback state for both.
Imports System.Windows.Forms.Cursor
Partial Public Class CalcAge
    ''' <summary>
    ''' All agent commands in this form go through this one instance.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Holds the name of the currently loaded agent, set by Init and replaced on each successful
    ''' switch; UnloadAgent relies on it matching what was loaded.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Holds the cursor file name chosen in the dialog, relative to the MyCursors folder.
    ''' </summary>
    Dim TempCursor As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub CalcAge_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        'unload agent
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor built from a file is disposed; the shared default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Close()

    End Sub

    ''' <summary>
    ''' Init must run before loadAgent, because it fills TempMSagent that loadAgent receives.
    ''' </summary>
    Private Sub CalcAge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim icon As New Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Me.Icon = icon
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Enter date of birth and click on find age")
        System.Threading.Thread.Sleep(3000)
    End Sub

    ''' <summary>
    ''' The old agent is unloaded before TempMSagent is overwritten, because afterwards its name
    ''' would be lost. The trailing sleep runs even when the dialog is cancelled.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim objMSagent As New MSagents
        Dim result As Windows.Forms.DialogResult
        result = objMSagent.ShowDialog
        If result <> Windows.Forms.DialogResult.Cancel Then
            If objMSagent.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = objMSagent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Lets have fun")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub BtnAge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAge.Click
        Dim dtDate As Date = Date.Now
        Dim totaldob As DateTime
        Dim intYear As Integer
        Dim intMonth As Integer
        ' Str gives a leading space for non-negative values, and the text is built as
        ' month/day/year to match the invariant culture's order. Impossible combinations such as
        ' day 31 in month 4 make Parse throw, which is reported in the catch.
        Dim dob As String = Str(mm.Value) & "/" & Str(dd.Value) & "/" & Str(yy.Value)

        Try
            'parse it into a date
            totaldob = DateTime.Parse(dob, Globalization.CultureInfo.InvariantCulture)
            'make sure the date is not in the future
            If totaldob > dtDate Then
                MessageBox.Show("Invalid or future date")
                Return
            End If
            ' For example, take a birth date of month 8, day 20 and a current date of month 5, day
            ' 10, thirty years later. Day 10 is less than 20, so intMonth becomes 4. Since 4 is
            ' less than 8, the result is 29 years and 4+12-8 = 8 months.
            intYear = dtDate.Year
            intMonth = dtDate.Month
            ' A birth day of the month still ahead leaves the current month unfinished.
            If dtDate.Day < dd.Value Then intMonth = intMonth - 1
            'check to see if the birthday has passed in the current year,
            'and if not then decrement the current year by 1
            If intMonth < mm.Value Then
                ' This branch runs when the birth month is not yet complete. It borrows one year
                ' as 12 months, and it also covers intMonth dropping to 0 in January.
                TextBox2.Text = Str(intYear - yy.Value - 1) & " Year(s) " & Str(intMonth + 12 - mm.Value) & " Month(s)"
            ElseIf intYear - yy.Value > 0 Then
                TextBox2.Text = Str(intYear - yy.Value) & " Year(s) " & Str(intMonth - mm.Value) & " Month(s)"
            Else
                ' This branch runs only when the birth year is the current year, so only months
                ' are shown.
                TextBox2.Text = Str(intMonth - mm.Value) & " Month(s)"
            End If
        Catch ex As Exception
            ' Any parse failure, not just a bad day, ends here.
            MessageBox.Show("Invalid Date")
        End Try
    End Sub

    ''' <summary>
    ''' The dialog supplies the target coordinates, which are passed unchanged to the agent.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim objMSagent As New MoveAgent
        Dim result As Windows.Forms.DialogResult
        result = objMSagent.ShowDialog
        If result <> Windows.Forms.DialogResult.Cancel Then
            Dim tempLocX As Integer
            Dim tempLocY As Integer
            tempLocX = objMSagent.TempLocX
            tempLocY = objMSagent.TempLocY
            CtlAgent.MoveAgent(tempLocX, tempLocY)
        End If
    End Sub

    ''' <summary>
    ''' The cursor file is loaded from the MyCursors folder under the startup path. A name that is
    ''' not a valid cursor file will throw here, since there is no catch.
    ''' </summary>
    Private Sub mCursor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim objMSagent As New MyCursors
        Dim result As Windows.Forms.DialogResult

        result = objMSagent.ShowDialog
        If result <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = objMSagent.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If


        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' The menu text is the only playback state: the "On" label means idle, so a file is chosen.
    ''' Open must precede Play on the MCI control; otherwise playback is stopped and the device
    ''' closed.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim objMSagent As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            Dim strTemp As String
            Dim FILE_OPEN_OK As DialogResult = objMSagent.ShowDialog
            If FILE_OPEN_OK <> Windows.Forms.DialogResult.Cancel Then
                strTemp = objMSagent.NewFileName
                If strTemp <> Nothing Then
                    AxMMControl1.FileName = strTemp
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
    ''' When playback ends with notify code 1, the device is closed and the label reset, so the next
    ''' click opens a fresh file instead of stopping.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' OpenOrCreate creates empty cookie files when they are missing, so ReadLine returns Nothing
    ''' and the agent falls back to Merlin. For the cursor, an empty or bad name makes the Cursor
    ''' constructor fail, and the catch restores the default cursor.
    ''' </summary>
    Private Sub Init()
        Dim AgentStream As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim CursorStream As System.IO.FileStream
        Dim sr As New System.IO.StreamReader(AgentStream)
        'read cursor name and assign it
        CursorStream = New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim crsr As New System.IO.StreamReader(CursorStream)
        Dim TempAgentText As String
        Try
            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            'file format -  write selected agent name in line 1
            TempAgentText = sr.ReadLine
            AgentStream.Close()
            sr.Close()
            TempMSagent = TempAgentText
            If TempMSagent Is Nothing Then
                'select Merlin as the default character
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Close()
        End Try
        'read cursor name and assign it

        Try

            crsr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            Dim CursorName As String = crsr.ReadLine
            ' A missing first line leaves CursorName as Nothing, so the path points at the folder
            ' itself rather than a cursor file.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" + CursorName)
            CursorStream.Close()
            crsr.Close()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CursorStream.Close()
        End Try


    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help file is expected beside the executable.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' This duplicates the Play Music menu handler and reads and writes mPlay.Text, so the menu and
    ''' toolbar share one on/off state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim objMSagent As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            Dim strTemp As String
            Dim FILE_OPEN_OK As DialogResult = objMSagent.ShowDialog
            If FILE_OPEN_OK <> Windows.Forms.DialogResult.Cancel Then
                strTemp = objMSagent.NewFileName
                If strTemp <> Nothing Then
                    AxMMControl1.FileName = strTemp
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
    ''' This is the toolbar copy of the cursor menu handler and behaves the same way.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim objMSagent As New MyCursors
        Dim result As Windows.Forms.DialogResult

        result = objMSagent.ShowDialog
        If result <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = objMSagent.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If


        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' This is the toolbar copy of the agent switch handler; it unloads the old agent first for the
    ''' same reason.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim objMSagent As New MSagents
        Dim result As Windows.Forms.DialogResult
        result = objMSagent.ShowDialog
        If result <> Windows.Forms.DialogResult.Cancel Then
            If objMSagent.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = objMSagent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Lets have fun")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' This opens the same help file as the Help menu.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

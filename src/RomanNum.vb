Public Class RomanNum

    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent As String, TempCursor As String
    ' The calculator's own conversions (frmCalculator.5.vb) turn numbers and Roman numerals into
    ' each other; the calculator itself is never shown.
    Dim Calc As New frmCalculator

    Private Sub RomanNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn Roman numbers")
        Threading.Thread.Sleep(5000)
    End Sub

    Private Sub RomanNum_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        Calc.Dispose()
    End Sub

    'Number to Roman numeral
    Private Sub BtnToRoman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToRoman.Click
        Dim Number As Integer
        If Not Integer.TryParse(TextBoxNum.Text, Number) OrElse Number < 1 OrElse Number > 3999 Then
            MessageBox.Show("Enter a number from 1 to 3999")
        Else
            TextBoxRoman.Text = Calc.GetDecRomanStr(Number)
            CtlAgent.speakAgent(Number & " is " & TextBoxRoman.Text)
        End If
    End Sub

    'Roman numeral to number
    Private Sub BtnToNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToNumber.Click
        Dim Roman As String = TextBoxRoman.Text.Trim().ToUpper()
        Dim Number As Double
        If Roman <> "" Then Number = Calc.GetRomanDecNum(Roman)
        ' A numeral is right only when its value is written back with the same letters.
        If Roman = "" OrElse Calc.GetDecRomanStr(Number) <> Roman Then
            MessageBox.Show("Enter a Roman number such as XIV")
        Else
            TextBoxNum.Text = Number
            CtlAgent.speakAgent(Roman & " is " & Number)
        End If
    End Sub

    'The agent and cursor last chosen, kept in their cookie files (read sharing them, as another
    'form may still hold one open)
    Private Sub Init()
        Dim sr As New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempMSagent = sr.ReadLine()
        sr.Close()
        If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        sr = New IO.StreamReader(New IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite))
        TempCursor = sr.ReadLine()
        sr.Close()
        Try
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Dim GetMSagent As New MSagents
        If GetMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetMSagent.MSagent <> Nothing Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = GetMSagent.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim ChangeAgentPlace As New MoveAgent
        If ChangeAgentPlace.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            CtlAgent.MoveAgent(ChangeAgentPlace.TempLocX, ChangeAgentPlace.TempLocY)
        End If
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Dim GetCursor As New MyCursors
        If GetCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = GetCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetWav As New GetSoundFiles
        ' The menu text holds the player's state, as in the other activities.
        If mPlay.Text = "Play Music - On" Then
            If GetWav.ShowDialog <> Windows.Forms.DialogResult.Cancel AndAlso GetWav.NewFileName <> Nothing Then
                AxMMControl1.FileName = GetWav.NewFileName
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then mPlay.Text = "Play Music - On"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

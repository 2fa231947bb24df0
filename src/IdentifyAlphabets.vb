' Shows the letters A to Z on a large button and has an animated character, driven through
' MyAgentFunctions, speak each one. On load, Init reads a character name and a cursor file name
' from two files under System Files, and the character is then loaded under that name. The name is
' kept in TempMSagent so the same character can be unloaded on close or when another one is
' chosen. LetterCase is shared by the timer, key press and case-menu handlers, and it decides how
' every displayed letter is cased. Auto mode moves DisplayLetter up one code per timer tick, while
' typed letters are accepted only when Auto is idle; a media control plays a sound file chosen by
' the user.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Convert
Imports System.Math
Imports System.Random
Imports System.IO


Public Class IdentifyAlphabets
    ''' <summary>
    ''' Every speak and play call goes through this object, and the character name given to load and
    ''' unload comes from TempMSagent.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded character, filled by Init or GetNewAgent; it must still hold the old name
    ''' when UnloadAgent is called.
    ''' </summary>
    Private TempMSagent As String
    Private TempCursor As String

    ''' <summary>
    ''' Character code of the next letter Auto mode shows; it is reset when Auto starts and
    ''' incremented once per tick.
    ''' </summary>
    Private DisplayLetter As Integer
    Enum CaseChange
        Upper = 0
        Lower = 1
    End Enum
    ''' <summary>
    ''' Casing applied whenever a letter is written to ButtonLetter.
    ''' </summary>
    Private LetterCase As CaseChange

    ''' <summary>
    ''' The five-second sleep blocks the UI thread so the farewell can play before the character is
    ''' unloaded; the cursor is disposed only when Init or GetNewCursor replaced the default one.
    ''' </summary>
    Private Sub IdentifyAlphabets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Init must run before loadAgent because it fills TempMSagent. Selecting ButtonLetter gives it
    ''' focus so typed keys reach ButtonLetter_KeyPress.
    ''' </summary>
    Private Sub IdentifyAlphabets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")

        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn alphabets together and have fun with alphabets")
        Threading.Thread.Sleep(5000)

        LetterCase = CaseChange.Upper
        Me.ButtonLetter.Select()

    End Sub

    Private Sub ButtonAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAuto.Click
        ' The button text doubles as the mode flag: "Auto" means idle and "Stop" means the timer
        ' is running. ButtonLetter_KeyPress reads the same text.
        If UCase(Me.ButtonAuto.Text) = UCase("Auto") Then
            ' 65 is the character code of "A", so every Auto run starts from the beginning of the
            ' alphabet.
            Me.DisplayLetter = 65
            Me.Timer1.Enabled = True
            Me.ButtonAuto.Text = "Stop"
        Else
            Me.Timer1.Enabled = False
            Me.ButtonAuto.Text = "Auto"
        End If
        Me.ButtonLetter.Select()
    End Sub

    ''' <summary>
    ''' Each tick shows one letter, speaks it, then blocks for a second. For example, 65 gives "A"
    ''' (or "a" in lower case) and DisplayLetter becomes 66.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If LetterCase = CaseChange.Upper Then
            Me.ButtonLetter.Text = UCase(Chr(Me.DisplayLetter))
        Else
            Me.ButtonLetter.Text = LCase(Chr(Me.DisplayLetter))
        End If
        CtlAgent.speakAgent(Me.ButtonLetter.Text)

        Threading.Thread.Sleep(1000)

        Me.DisplayLetter += 1
        ' After "Z" (90) is shown, DisplayLetter becomes 91, which is greater than 90, so the
        ' timer stops and the button returns to "Auto".
        If Me.DisplayLetter > AscW("Z") Then
            Me.Timer1.Enabled = False
            Me.ButtonAuto.Text = "Auto"
        End If
    End Sub

    Private Sub ButtonLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonLetter.KeyPress
        ' Typed keys are ignored while Auto runs, and any key outside a to z and A to Z is
        ' dropped.
        If UCase(Me.ButtonAuto.Text) = UCase("Auto") Then
            If (e.KeyChar >= "a" And e.KeyChar <= "z") Or (e.KeyChar >= "A" And e.KeyChar <= "Z") Then
                If LetterCase = CaseChange.Upper Then
                    Me.ButtonLetter.Text = UCase(e.KeyChar)
                Else
                    Me.ButtonLetter.Text = LCase(e.KeyChar)
                End If
                CtlAgent.speakAgent(Me.ButtonLetter.Text)
                Threading.Thread.Sleep(1000)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each file is created empty if it is missing, and only its first line is read.
    ''' </summary>
    Private Sub Init()
        Dim myReader As StreamReader
        Dim myReader1 As StreamReader

        Dim myAppCookieFile As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        myReader = New StreamReader(myAppCookieFile)
        Dim myCursorCookieFile As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        myReader1 = New StreamReader(myCursorCookieFile)

        Dim MSaget As String
        Dim cursor As String
        Try
            myReader.BaseStream.Seek(0, SeekOrigin.Begin)
            MSaget = myReader.ReadLine()
            myAppCookieFile.Close()
            myReader.Close()

            Me.TempMSagent = MSaget
            ' An empty or new file makes ReadLine return Nothing, so the character falls back to
            ' "Merlin".
            If Me.TempMSagent Is Nothing Then Me.TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try


        Try
            myReader1.BaseStream.Seek(0, SeekOrigin.Begin)
            cursor = myReader1.ReadLine()
            ' The first line of the cursor file is a file name taken relative to the MyCursors
            ' folder.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + cursor)
            myCursorCookieFile.Close()
            myReader1.Close()
        Catch ex As Exception
            ' Any failure while reading or loading the cursor leaves the form on the default
            ' cursor.
            Me.Cursor = Cursors.Default
            myCursorCookieFile.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The menu item and its matching toolbar button behave the same way; the letter already shown
    ''' is re-cased at once so the display matches the new setting.
    ''' </summary>
    Private Sub UpperCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpperCaseToolStripMenuItem.Click
        Me.LetterCase = CaseChange.Upper
        Me.ButtonLetter.Text = UCase(Me.ButtonLetter.Text)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.LetterCase = CaseChange.Upper
        Me.ButtonLetter.Text = UCase(Me.ButtonLetter.Text)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.LetterCase = CaseChange.Lower
        Me.ButtonLetter.Text = LCase(Me.ButtonLetter.Text)
    End Sub

    Private Sub LowerCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerCaseToolStripMenuItem.Click
        Me.LetterCase = CaseChange.Lower
        Me.ButtonLetter.Text = LCase(Me.ButtonLetter.Text)
    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        Call GetNewCursor()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Call GetNewCursor()
    End Sub

    ''' <summary>
    ''' A new cursor is applied only when the dialog is not cancelled and returns a name. Comparing
    ''' a string with Nothing in VB also treats an empty string as Nothing, so an empty name is
    ''' skipped too.
    ''' </summary>
    Private Sub GetNewCursor()
        Dim NewCursor As New MyCursors

        Me.CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)

        If (NewCursor.ShowDialog() <> DialogResult.Cancel) Then
            TempCursor = NewCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                Me.CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Call GetNewAgent()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        Call GetNewAgent()
    End Sub
    ''' <summary>
    ''' The old character is unloaded before TempMSagent is overwritten, because once it is
    ''' overwritten the old name is no longer available for UnloadAgent.
    ''' </summary>
    Private Sub GetNewAgent()

        Dim NewMSagent As New MSagents

        Me.CtlAgent.speakAgent("Let me get you animation characters")          'wait for the agent to start speanking
        Threading.Thread.Sleep(2000)

        If (NewMSagent.ShowDialog() <> DialogResult.Cancel) Then
            If NewMSagent.MSagent <> Nothing Then
                Me.CtlAgent.UnloadAgent(Me.TempMSagent)
                Me.TempMSagent = NewMSagent.MSagent
                Me.CtlAgent.loadAgent(Me.TempMSagent)
                Me.CtlAgent.playAgent("Pleased")
                Me.CtlAgent.speakAgent("Thank you")
                Me.CtlAgent.speakAgent("Now I will teach you alphabets")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Resets the form to idle and shows an upper-case "A" regardless of LetterCase. DisplayLetter
    ''' is left as it is, because Auto sets it again on its next start.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Me.ButtonAuto.Text = "Auto"
        Me.ButtonLetter.Text = "A"
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Clicking repeats the letter currently shown.
    ''' </summary>
    Private Sub ButtonLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLetter.Click
        Me.CtlAgent.speakAgent(Me.ButtonLetter.Text)
        Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' The menu text serves as the music state flag. A chosen file is opened and then played, while
    ''' the other branch stops the music and closes the device.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim NewSoundFile As New GetSoundFiles()
        Dim TempFile As String
        If Me.mPlay.Text = "Play Music - On" Then
            If (NewSoundFile.ShowDialog() <> DialogResult.Cancel) Then
                TempFile = NewSoundFile.NewFileName
                If TempFile <> Nothing Then
                    Me.AxMMControl1.FileName = TempFile
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    Me.mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            Me.mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' On notify code 1 the menu text is reset and the device is closed, so the next Play reopens
    ''' the file.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If (e.notifyCode = 1) Then
            Me.mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' The help file is expected next to the executable.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same logic as mPlay_Click. Both handlers read and set mPlay.Text, so the toolbar button and
    ''' the menu item stay in step.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim NewSoundFile As New GetSoundFiles()
        Dim TempFile As String
        If Me.mPlay.Text = "Play Music - On" Then
            If (NewSoundFile.ShowDialog() <> DialogResult.Cancel) Then
                TempFile = NewSoundFile.NewFileName
                If TempFile <> Nothing Then
                    Me.AxMMControl1.FileName = TempFile
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    Me.mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            Me.mPlay.Text = "Play Music - On"
        End If

    End Sub

End Class

' A letter-learning screen where clicking any of 26 letter buttons makes an animated agent
' character speak that button's current text. Init reads the agent name and cursor file from two
' cookie files, then Load loads the agent and has it greet. TempMSagent is shared by Load,
' GetNewAgent and FormClosed, and the name unloaded must be the one that was loaded. Toolbar
' buttons and menu items share ToUpper/ToLower to relabel the letters, GetNewCursor and
' GetNewAgent to run pick dialogs, and the music handlers to drive a multimedia control whose menu
' text doubles as its play state. Most agent calls are followed by a fixed Thread.Sleep, which
' blocks the UI thread for that time.
Imports System.IO
Imports System.Drawing.Image

Public Class LearnAlphabets
    'Object to CtlAgent, Go to MyAgentFunctions class and set path to the Control
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the agent currently loaded, filled by Init (or "Merlin" as fallback) and replaced in
    ''' GetNewAgent; UnloadAgent is always called with this value, so it must match what loadAgent
    ''' last received.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name last picked in the cursor dialog, relative to the MyCursors folder; only
    ''' GetNewCursor sets it.
    ''' </summary>
    Dim TempCursor As String

    ''' <summary>
    ''' Farewell runs in order: wave, speak, a 5 second blocking pause, then unload the agent using
    ''' the name stored in TempMSagent.
    ''' </summary>
    Private Sub LearnAlphabets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor built from a file is disposed; the shared system default cursor is left
        ' untouched.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub
    'Show text in opening on form Load event
    Private Sub LearnAlphabets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'It is opening screen
        ToolStripStatusLabel1.Text = "Click on alphabets"

        'Load Logo
        Me.Icon = New Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")

        ' Init must run before loadAgent because it is what fills TempMSagent with the saved or
        ' fallback agent name.
        Init() 'get the cookie of agent chosen earlier
        'loading Msagent and cursor by using functions of MyAgentfunctions class
        CtlAgent.loadAgent(TempMSagent)
        ' The greeting is followed by a 5 second blocking pause before the form finishes loading.
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn alphabets together and have fun with alphabets")
        System.Threading.Thread.Sleep(5000)
    End Sub
    'It is function for upper case, and we can call it for different buttons
    Private Sub ToUpper()
        ' Speaks the choice, pauses 2 seconds, then relabels all 26 buttons. Because each letter
        ' click speaks its button's Text, relabeling also changes what the agent says, e.g.
        ' ButtonA says "A" here.
        CtlAgent.speakAgent("You have selected upper case alphabets")
        System.Threading.Thread.Sleep(2000)
        ButtonA.Text = "A"
        ButtonB.Text = "B"
        ButtonC.Text = "C"
        ButtonD.Text = "D"
        ButtonE.Text = "E"
        ButtonF.Text = "F"
        ButtonG.Text = "G"
        ButtonH.Text = "H"
        ButtonI.Text = "I"
        ButtonJ.Text = "J"
        ButtonK.Text = "K"
        ButtonL.Text = "L"
        ButtonM.Text = "M"
        ButtonN.Text = "N"
        ButtonO.Text = "O"
        ButtonP.Text = "P"
        ButtonQ.Text = "Q"
        ButtonR.Text = "R"
        ButtonS.Text = "S"
        ButtonT.Text = "T"
        ButtonU.Text = "U"
        ButtonV.Text = "V"
        ButtonW.Text = "W"
        ButtonX.Text = "X"
        ButtonY.Text = "Y"
        ButtonZ.Text = "Z"

    End Sub
    'It is function for lower case, and we can call it for different buttons
    Private Sub ToLower()
        ' Mirror of ToUpper; after this ButtonA's click speaks "a" instead of "A".
        CtlAgent.speakAgent("You have selected lower case alphabets")
        System.Threading.Thread.Sleep(2000)
        ButtonA.Text = "a"
        ButtonB.Text = "b"
        ButtonC.Text = "c"
        ButtonD.Text = "d"
        ButtonE.Text = "e"
        ButtonF.Text = "f"
        ButtonG.Text = "g"
        ButtonH.Text = "h"
        ButtonI.Text = "i"
        ButtonJ.Text = "j"
        ButtonK.Text = "k"
        ButtonL.Text = "l"
        ButtonM.Text = "m"
        ButtonN.Text = "n"
        ButtonO.Text = "o"
        ButtonP.Text = "p"
        ButtonQ.Text = "q"
        ButtonR.Text = "r"
        ButtonS.Text = "s"
        ButtonT.Text = "t"
        ButtonU.Text = "u"
        ButtonV.Text = "v"
        ButtonW.Text = "w"
        ButtonX.Text = "x"
        ButtonY.Text = "y"
        ButtonZ.Text = "z"

    End Sub
    'Click event of toolbar button1 to call function ToUpper
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Toolbar button, menu item and on-form button all route to the same ToUpper/ToLower, so
        ' every control gives the same result.
        ToUpper()
    End Sub
    'Click event of toolbar button2 to call function ToLower
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ToLower()
    End Sub
    'Click event of Upper case menu to call function ToUpper
    Private Sub UpperCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpperCaseToolStripMenuItem.Click
        ToUpper()
    End Sub
    'Click event of Lower case menu to call function ToLower
    Private Sub LowerCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerCaseToolStripMenuItem.Click
        ToLower()
    End Sub
    'Click event of toolbar button5 to start again
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        'It is just opened screen
        ToolStripStatusLabel1.Text = "Click on alphabets"
        ' Restart resets the status hint and returns the letters to upper case, which also makes
        ' the agent announce the upper case choice.
        ToUpper()
    End Sub
    'Click event of button to change alphabets to upper case
    Private Sub ButtonUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUP.Click
        ToUpper()
    End Sub
    'Click event of button to change alphabets to lower case
    Private Sub ButtonLow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLow.Click
        ToLower()
    End Sub
    'Init subroutine that is getting cookies file through file streaming process
    Private Sub Init()
        'Reading agent cookie
        Dim fs As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        ' FileMode.OpenOrCreate means a missing agent cookie is created empty instead of throwing;
        ' ReadLine on an empty file gives Nothing, which leads to the fallback name below.
        Dim sr As New StreamReader(fs)

        'For Cursors, read cookie from file
        Dim fs1 As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        ' The cursor cookie is opened the same way, so a missing file is created empty rather than
        ' raising an error here.
        Dim sr1 As New StreamReader(fs1)

        Dim temp As String
        Dim temp1 As String

        Try
            ' Seeks to the start so the first line is read; only that first line is used as the
            ' agent name.
            sr.BaseStream.Seek(0, SeekOrigin.Begin) ' puts it at begnning
            temp = sr.ReadLine

            ' Both the stream and its reader are closed before the name is checked, so the file is
            ' released even when the fallback is taken.
            fs.Close()
            sr.Close()

            TempMSagent = temp
            'incase of nothing got, load defaultly
            If (TempMSagent Is Nothing) Then
                ' Fallback agent name used when the cookie had no line.
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any failure while reading the agent cookie shows this message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            sr1.BaseStream.Seek(0, SeekOrigin.Begin) ' puts it at begnning
            temp1 = sr1.ReadLine

            ' The cookie line is a file name joined to the MyCursors folder, e.g. a line
            ' "arrow.cur" gives StartupPath\MyCursors\arrow.cur.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + temp1)
            fs1.Close()
            sr1.Close()
        Catch ex As Exception
            ' Any exception while reading the cookie or building the cursor, such as a missing or
            ' bad file, leaves the standard cursor in place.
            Me.Cursor = Cursors.Default
            fs1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Opens the cursor picker; the cursor changes only when the dialog is not cancelled and it
    ''' returns a non-empty file name.
    ''' </summary>
    Private Sub GetNewCursor()
        'Change of Cursor
        Dim NewCursor As MyCursors = New MyCursors

        CtlAgent.speakAgent("Let me get you cursors")
        System.Threading.Thread.Sleep(2000)

        If (NewCursor.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then
            TempCursor = NewCursor.NewCursor
            ' In VB, comparing a String with "<> Nothing" treats Nothing and "" as equal, so both
            ' an unset and an empty name are skipped.
            If (TempCursor <> Nothing) Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")

            End If
        End If
        ' This 2 second pause runs whether or not a cursor was chosen.
        System.Threading.Thread.Sleep(2000)

    End Sub
    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub
    ''' <summary>
    ''' Opens the agent picker; a new character replaces the current one only when the dialog is not
    ''' cancelled and a non-empty name comes back.
    ''' </summary>
    Private Sub GetNewAgent()
        'Get new Msagent
        Dim NewMSagent As MSagents = New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)

        If (NewMSagent.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then

            If (NewMSagent.MSagent <> Nothing) Then
                ' Unload must come before TempMSagent is overwritten, since it needs the old name;
                ' the new name is then loaded and greeted.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = NewMSagent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you alphabets")

            End If
        End If
        System.Threading.Thread.Sleep(2000)

    End Sub
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        GetNewAgent()
    End Sub
    Private Sub AnimationCharacterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharacterToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    ''' <summary>
    ''' Each letter handler speaks the button's current Text rather than a fixed letter, so the
    ''' spoken case follows ToUpper/ToLower, then pauses 1 second.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        CtlAgent.speakAgent(ButtonA.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub
    Private Sub ButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB.Click
        CtlAgent.speakAgent(ButtonB.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        CtlAgent.speakAgent(ButtonC.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD.Click
        CtlAgent.speakAgent(ButtonD.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE.Click
        CtlAgent.speakAgent(ButtonE.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonF.Click
        CtlAgent.speakAgent(ButtonF.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonG.Click
        CtlAgent.speakAgent(ButtonG.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonH.Click
        CtlAgent.speakAgent(ButtonH.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        CtlAgent.speakAgent(ButtonI.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ.Click
        CtlAgent.speakAgent(ButtonJ.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonK.Click
        CtlAgent.speakAgent(ButtonK.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        CtlAgent.speakAgent(ButtonL.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click
        CtlAgent.speakAgent(ButtonM.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonN.Click
        CtlAgent.speakAgent(ButtonN.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonO.Click
        CtlAgent.speakAgent(ButtonO.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonP.Click
        CtlAgent.speakAgent(ButtonP.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQ.Click
        CtlAgent.speakAgent(ButtonQ.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonR.Click
        CtlAgent.speakAgent(ButtonR.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        CtlAgent.speakAgent(ButtonS.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT.Click
        CtlAgent.speakAgent(ButtonT.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonU.Click
        CtlAgent.speakAgent(ButtonU.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonV.Click
        CtlAgent.speakAgent(ButtonV.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonW.Click
        CtlAgent.speakAgent(ButtonW.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX.Click
        CtlAgent.speakAgent(ButtonX.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonY.Click
        CtlAgent.speakAgent(ButtonY.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Same pattern as the other letter handlers, for the last letter.
    ''' </summary>
    Private Sub ButtonZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZ.Click
        CtlAgent.speakAgent(ButtonZ.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When the control reports notify code 1, the menu is reset to "Play Music - On" and the
        ' device closed, so the next click opens the file picker again.
        If (e.notifyCode = 1) Then
            MusicToolStripMenuItem.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    ''' <summary>
    ''' The menu text is the only play-state flag: "Play Music - On" means nothing is playing, so a
    ''' click picks and plays a file; any other text means playing, so a click stops and closes.
    ''' </summary>
    Private Sub MusicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MusicToolStripMenuItem.Click
        'Open new file If music play, otherwise close
        Dim PlayMusic As GetSoundFiles = New GetSoundFiles
        Dim TempFilename As String
        ' Exact string match; changing this caption here or in the other handlers would break the
        ' play/stop toggle.
        If (MusicToolStripMenuItem.Text = "Play Music - On") Then

            If (PlayMusic.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then
                TempFilename = PlayMusic.NewFileName
                ' The same Nothing/empty rule as the cursor picker applies, so an empty file name
                ' leaves the state at "On".
                If (TempFilename <> Nothing) Then
                    AxMMControl1.FileName = TempFilename
                    ' FileName must be set before "Open", and the device must be opened before
                    ' "Play".
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    MusicToolStripMenuItem.Text = "Play Music - Off"
                End If
            End If
        Else
            'If music is playing close it
            AxMMControl1.Command = "stop"
            ' The device is stopped and closed before the menu returns to "On", so the next play
            ' opens a fresh file.
            AxMMControl1.Command = "Close"
            MusicToolStripMenuItem.Text = "Play Music - On"

        End If

    End Sub
    ''' <summary>
    ''' Same toggle as the menu handler, and it reads the menu item's text too, so the toolbar and
    ''' menu stay in step.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        'Open new file If music play, otherwise close
        Dim PlayMusic As GetSoundFiles = New GetSoundFiles
        Dim TempFilename As String
        If (MusicToolStripMenuItem.Text = "Play Music - On") Then
            If (PlayMusic.ShowDialog <> Windows.Forms.DialogResult.Cancel) Then
                TempFilename = PlayMusic.NewFileName
                If (TempFilename <> Nothing) Then
                    AxMMControl1.FileName = TempFilename
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    MusicToolStripMenuItem.Text = "Play Music - Off"
                End If
            End If
        Else
            'If music is playing close it
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            MusicToolStripMenuItem.Text = "Play Music - On"

        End If

    End Sub
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Toolbar and menu both open the same help file from the application folder.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
End Class

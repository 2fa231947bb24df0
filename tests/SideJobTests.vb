''' <summary>
''' The Settings jobs every activity offers: the agent character, its place, the cursor, the
''' music and Help, tried in LearnAlphabets, ColorPaper and Numtowords.
''' </summary>
Public Class SideJobTests
    ''' <summary>
    ''' Tests that keep no character expect this file to read as empty text. Only its first line is
    ''' checked, for the kept name.
    ''' </summary>
    Private ReadOnly agentCookie As String = Path.Combine(Ui.StartupPath, "System Files", "AgentCookie.dat")
    ''' <summary>
    ''' The cursor's counterpart of the agent file: its first line holds a kept cursor's file name,
    ''' and empty text means none was kept.
    ''' </summary>
    Private ReadOnly cursorCookie As String = Path.Combine(Ui.StartupPath, "System Files", "CursorCookie.dat")

    ''' <summary>Chooses item in MSagents or MyCursors, ticks "Did you like?" when keep, clicks OK.</summary>
    Private Shared Sub Pick(ByVal list As ListBox, ByVal keep As CheckBox, ByVal ok As Button, ByVal item As String, ByVal liked As Boolean)
        ' The list and the checkbox are both set before OK is clicked, because the OK handler
        ' reads them; the checkbox decides whether the choice goes into the cookie file.
        list.SelectedItem = item
        keep.Checked = liked
        ok.PerformClick()
    End Sub

    ''' <summary>Types a file into GetSoundFiles and clicks OK.</summary>
    Private Shared Sub PickSound(ByVal dialog As Evtelor.GetSoundFiles, ByVal file As String)
        dialog.TextBox1.Text = file
        dialog.ButtonOK.PerformClick()
    End Sub

    ''' <summary>A sound file that plays for a minute at the MCI stand-in's 128 kbit/s.</summary>
    Private Shared Function LongSong() As String
        Dim song = Path.Combine(Path.GetTempPath(), "song.mp3")
        ' The bound is inclusive, so this writes 960001 zero bytes. At 16000 bytes a second that
        ' is just over 60 seconds, far longer than a test runs, so any stop seen must come from a
        ' click.
        File.WriteAllBytes(song, New Byte(16000 * 60) {})
        Return song
    End Function

    ''' <summary>
    ''' Keeps Genie and the hand cursor in LearnAlphabets, then checks that ColorPaper, opened
    ''' afterwards, greets with Genie instead of Merlin and uses the kept cursor.
    ''' </summary>
    <Fact>
    Public Sub KeptAgentAndCursorLoadInTheNextFormOpened()
        ' The Finally removes both cookie files even when an assertion fails, so the kept choices
        ' do not reach other tests.
        Try
            Dim learn = Ui.Open(Of Evtelor.LearnAlphabets)()
            ' Answer's timer fills in the MSagents dialog while the menu click waits on it, and
            ' Output collects every line spoken during both.
            Dim said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MSagents)(Sub() learn.AnimationCharacterToolStripMenuItem.PerformClick(),
                                                                     Sub(d) Pick(d.ListBox1, d.CheckBox1, d.Button1, "Genie", True)))
            Assert.Contains("Genie speaks: Thank you", said)
            ' Buttons are numbered per form: here ToolStripButton4 opens the cursor list, while on
            ' ColorPaper the same job is ToolStripButton2 and ToolStripButton4 is Help.
            Ui.Answer(Of Evtelor.MyCursors)(Sub() learn.ToolStripButton4.PerformClick(),
                                            Sub(d) Pick(d.ListBox1, d.CheckBox1, d.Button1, "Hand.cur", True))
            Assert.NotSame(Cursors.Default, learn.Cursor)
            ' The kept character says goodbye on close, and the cookie files are read only after
            ' that.
            said = Ui.Output(Sub() learn.Close())
            Assert.Contains("Genie speaks: Bye Bye come back soon", said)
            Assert.Equal("Genie", File.ReadAllLines(agentCookie)(0))
            Assert.Equal("Hand.cur", File.ReadAllLines(cursorCookie)(0))

            ' Declared outside the lambda so that Open's result can still be reached once Output
            ' returns.
            Dim paper As Evtelor.ColorPaper = Nothing
            ' Opened inside Output because the greeting is spoken while Load runs.
            said = Ui.Output(Sub() paper = Ui.Open(Of Evtelor.ColorPaper)())
            Assert.Contains("Genie shows", said)
            ' Merlin is the character used when nothing is kept, as the move in the next test
            ' shows, so its absence shows that Genie replaced it.
            Assert.DoesNotContain("Merlin", said)
            Assert.NotSame(Cursors.Default, paper.Cursor)
            paper.Close()
        Finally
            File.Delete(agentCookie)
            File.Delete(cursorCookie)
        End Try
    End Sub

    ''' <summary>
    ''' Music toggles through mPlay and ToolStripButton1, the agent moves through MoveAgent, a
    ''' cursor changes without being kept, and Help starts an external viewer.
    ''' </summary>
    <Fact>
    Public Sub ColorPaperPlaysMusicMovesTheAgentAndShowsHelp()
        Dim paper = Ui.Open(Of Evtelor.ColorPaper)()
        Dim song = LongSong()
        Dim said = Ui.Output(Sub() Ui.Answer(Of Evtelor.GetSoundFiles)(Sub() paper.mPlay.PerformClick(), Sub(d) PickSound(d, song)))
        Assert.Contains("MCI open: " & song, said)
        Assert.Contains("MCI play: " & song, said)
        ' The menu text names the next action: Off while a song plays, On when none does.
        Assert.Equal("Play Music - Off", paper.mPlay.Text)
        ' While music plays the toolbar button stops it without asking.
        said = Ui.Output(Sub() paper.ToolStripButton1.PerformClick())
        Assert.Contains("MCI stop: " & song, said)
        Assert.Contains("MCI close: " & song, said)
        Assert.Equal("Play Music - On", paper.mPlay.Text)
        ' A song that ends by itself turns the toggle back to On, and closes the device so that
        ' the next Open loads another file.
        Dim cat = Path.Combine(Ui.StartupPath, "Sounds", "Animals", "Cat.mp3")
        ' Cat.mp3 is expected to finish within two seconds; the deadline stops the loop from
        ' spinning if it does not.
        Dim until = DateTime.Now.AddSeconds(2)
        said = Ui.Output(Sub()
                             Ui.Answer(Of Evtelor.GetSoundFiles)(Sub() paper.ToolStripButton1.PerformClick(), Sub(d) PickSound(d, cat))
                             ' DoEvents lets the form handle the end-of-song notice on this
                             ' thread, since without pumping the text could not change inside the
                             ' loop. On a timeout the loop drops through to the assertion below,
                             ' which then fails.
                             While paper.mPlay.Text <> "Play Music - On" AndAlso DateTime.Now < until
                                 Application.DoEvents()
                             End While
                         End Sub)
        Assert.Equal("Play Music - On", paper.mPlay.Text)
        Assert.Contains("MCI close: " & cat, said)

        said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MoveAgent)(Sub() paper.mMoveagent.PerformClick(),
                                                              Sub(d)
                                                                  d.NumericUpDownX.Value = 100
                                                                  d.NumericUpDownY.Value = 200
                                                                  d.Button1.PerformClick()
                                                              End Sub))
        Assert.Contains("Merlin moves to: 100,200", said)

        ' A cursor chosen without "Did you like?" changes this form only.
        Ui.Answer(Of Evtelor.MyCursors)(Sub() paper.ToolStripButton2.PerformClick(),
                                        Sub(d) Pick(d.ListBox1, d.CheckBox1, d.Button1, "Arrow.cur", False))
        Assert.NotSame(Cursors.Default, paper.Cursor)
        ' Empty text: a choice made without the tick writes nothing to the cursor cookie.
        Assert.Equal("", File.ReadAllText(cursorCookie))

        ' Help hands the shipped help file to the viewer MONO_HELP_VIEWER names.
        Dim asked = Path.GetTempFileName()
        Dim viewer = asked & ".sh"
        ' The script writes all of its arguments into that file, so the file ends up showing what
        ' Help passed to the viewer.
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" > " & asked & vbLf)
        ' WaitForExit makes sure the script is executable before Help can start it.
        Diagnostics.Process.Start("chmod", "+x " & viewer).WaitForExit()
        ' Saved for the Finally; setting it back to Nothing removes the variable if it was unset
        ' before.
        Dim saved = Environment.GetEnvironmentVariable("MONO_HELP_VIEWER")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Try
            ' No message box means Help found its file and started the viewer.
            Assert.Empty(Ui.Messages(Sub() paper.ToolStripButton4.PerformClick()))
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", saved)
        End Try
        ' The viewer runs as a process of its own, so its output is polled every 50 ms for up to
        ' five seconds.
        until = DateTime.Now.AddSeconds(5)
        While File.ReadAllText(asked) = "" AndAlso DateTime.Now < until
            Threading.Thread.Sleep(50)
        End While
        ' Trim drops the newline that echo appends.
        Dim shown = File.ReadAllText(asked).Trim()
        Assert.Equal(Path.Combine(Ui.StartupPath, "evtelorhelp.chm"), shown)
        Assert.True(File.Exists(shown))
        paper.Close()
    End Sub

    ''' <summary>
    ''' Cancel, an empty OK and an unticked choice must leave the kept agent alone, and the music
    ''' toggle must follow what is chosen.
    ''' </summary>
    <Fact>
    Public Sub NumtowordsChangesOnlyWhatIsChosen()
        Dim words = Ui.Open(Of Evtelor.Numtowords)()
        ' Cancel keeps the agent.
        Dim said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MSagents)(Sub() words.mSpeechChar.PerformClick(), Sub(d) d.Button2.PerformClick()))
        Assert.DoesNotContain("Thank you", said)
        ' OK with no character chosen keeps it too.
        said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MSagents)(Sub() words.mSpeechChar.PerformClick(), Sub(d) d.Button1.PerformClick()))
        Assert.DoesNotContain("Thank you", said)
        ' A character chosen without "Did you like?" serves this form but is not kept.
        said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MSagents)(Sub() words.ToolStripButton3.PerformClick(),
                                                             Sub(d) Pick(d.ListBox1, d.CheckBox1, d.Button1, "Peedy", False)))
        Assert.Contains("Peedy speaks: Thank you", said)
        Assert.Equal("", File.ReadAllText(agentCookie))
        ' Peedy reports the move, so the unkept character still serves this form.
        said = Ui.Output(Sub() Ui.Answer(Of Evtelor.MoveAgent)(Sub() words.mMoveAgent.PerformClick(),
                                                              Sub(d)
                                                                  d.NumericUpDownX.Value = 5
                                                                  d.NumericUpDownY.Value = 7
                                                                  d.Button1.PerformClick()
                                                              End Sub))
        Assert.Contains("Peedy moves to: 5,7", said)

        ' OK with no file asks for one and plays nothing; Cancel then leaves the music off.
        Dim shown As List(Of String) = Nothing
        ' Three helpers nest here. Answer's timer clicks OK, whose empty-path check shows a
        ' message box. Messages' timer then closes that box and records its text, which lets OK's
        ' handler return so that Cancel can be clicked.
        said = Ui.Output(Sub() shown = Ui.Messages(Sub() Ui.Answer(Of Evtelor.GetSoundFiles)(Sub() words.mPlay.PerformClick(),
                                                                                              Sub(d)
                                                                                                  d.ButtonOK.PerformClick()
                                                                                                  d.ButtonCancel.PerformClick()
                                                                                              End Sub)))
        Assert.Equal({"Select a file"}, shown)
        Assert.DoesNotContain("MCI", said)
        Assert.Equal("Play Music - On", words.mPlay.Text)
        Dim song = LongSong()
        said = Ui.Output(Sub() Ui.Answer(Of Evtelor.GetSoundFiles)(Sub() words.ToolStripButton1.PerformClick(), Sub(d) PickSound(d, song)))
        Assert.Contains("MCI play: " & song, said)
        ' While a song plays, mPlay stops it without asking for a file.
        said = Ui.Output(Sub() words.mPlay.PerformClick())
        Assert.Contains("MCI stop: " & song, said)
        Assert.Equal("Play Music - On", words.mPlay.Text)
        words.Close()
    End Sub

    ''' <summary>
    ''' A copy of Genie.acs under a new name gives AddAgents a valid character file that it does not
    ''' have yet. The dialog is answered the way a sound dialog is: the path goes into TextBox1,
    ''' then OK is clicked.
    ''' </summary>
    <Fact>
    Public Sub AddAgentsChecksTheChosenCharacterAndCopiesIt()
        Dim chosen = Path.Combine(Path.GetTempPath(), "Clippy.acs")
        ' Overwrite is on so that a file left by an earlier run does not make Copy throw.
        File.Copy(Path.Combine(Ui.StartupPath, "MSAgents", "Genie.acs"), chosen, True)
        Dim copied = Path.Combine(Ui.StartupPath, "MSAgents", "Clippy.acs")
        Dim main As Evtelor.MyActivities = Nothing
        Ui.Output(Sub() main = Ui.Open(Of Evtelor.MyActivities)())
        Try
            ' No message box means the chosen file passed the dialog's check.
            Assert.Empty(Ui.Messages(Sub() Ui.Answer(Of Evtelor.AddAgents)(Sub() main.ToolStripMenuItem151.PerformClick(), Sub(d) PickSound(d, chosen))))
            Assert.True(File.Exists(copied))
        Finally
            main.Close()
            ' Deleting the copy restores the MSAgents folder for other tests.
            File.Delete(copied)
            File.Delete(chosen)
        End Try
    End Sub
End Class

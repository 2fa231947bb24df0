Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

''' <summary>
''' My World and media: sounds, rhymes, the audio and video lists, the media manager, the radio,
''' the internet page, the green kids' pages and the translator.
''' </summary>
Public Class WorldTests
    ''' <summary>
    ''' Mono's WebBrowser has no engine here and drops each address; this takes the engine's place
    ''' and keeps the addresses the browser is sent to.
    ''' </summary>
    Private Class BrowserEngine
        Inherits RealProxy
        ''' <summary>
        ''' This list is shared with the Navigation proxy made in Invoke, so addresses sent through
        ''' either object land in one list.
        ''' </summary>
        Public ReadOnly Visited As List(Of String)

        ''' <summary>
        ''' Engines come only from Attach and from Invoke's Navigation getter.
        ''' </summary>
        Private Sub New(ByVal type As Type, ByVal visited As List(Of String))
            MyBase.New(type)
            Me.Visited = visited
        End Sub

        Public Shared Function Attach(ByVal browser As WebBrowser) As List(Of String)
            ' The host is a private field of WebBrowserBase, and the proxy is built for that
            ' field's declared type so that the assignment accepts it.
            Dim host = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim engine As New BrowserEngine(host.FieldType, New List(Of String))
            ' Only navigations after this point are recorded, so callers attach once the form has
            ' loaded.
            host.SetValue(browser, engine.GetTransparentProxy())
            Return engine.Visited
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            ' Every call the browser makes on the host, or on its Navigation object, arrives here
            ' as a message.
            Dim called = CType(msg, IMethodCallMessage)
            Dim method = CType(called.MethodBase, MethodInfo)
            Dim result As Object = Nothing
            ' Navigation is a property, so its getter is named get_Navigation; handing back a
            ' second proxy with the same list catches the Go calls made on it.
            If method.Name = "get_Navigation" Then
                result = New BrowserEngine(method.ReturnType, Visited).GetTransparentProxy()
            ElseIf method.Name = "Go" Then
                ' Go's first argument is the address.
                Visited.Add(CStr(called.Args(0)))
            ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
                result = Activator.CreateInstance(method.ReturnType)
            End If
            ' No out arguments are passed back.
            Return New ReturnMessage(result, Nothing, 0, called.LogicalCallContext, called)
        End Function
    End Class

    ''' <summary>
    ''' Opens a media list, checks its two items, plays one, then adds a new file through the add
    ''' dialog; adding it twice is refused.
    ''' </summary>
    Private Shared Sub ListPlayAndAdd(Of T As {Form, New})(ByVal folder As String, ByVal items() As String, ByVal newFile As String)
        ' The new file starts in the temp folder; copied is where adding it should put it.
        Dim source = Path.Combine(Path.GetTempPath(), newFile)
        Dim copied = Path.Combine(Ui.StartupPath, folder, newFile)
        ' Writes 160 zero bytes, since the bound 159 is inclusive; only the copy is checked, not
        ' the content.
        File.WriteAllBytes(source, New Byte(159) {})
        Dim f As T = Ui.Open(Of T)()
        Try
            ' Single also checks that the form holds just one ListBox1.
            Dim list = CType(f.Controls.Find("ListBox1", True).Single(), ListBox)
            ' Sorted, since only the items are checked and not their order.
            Assert.Equal(items, list.Items.Cast(Of String).OrderBy(Function(s) s).ToArray())
            ' Selecting an item plays it; the expected path is joined with backslashes.
            Dim played = Ui.Output(Sub() list.SelectedItem = items(1))
            Assert.Contains("MCI play: " & Ui.StartupPath & "\" & folder & "\" & items(1), played)

            ' Picking types the source path into the open file dialog and confirms it, while
            ' Messages catches any box the copy shows.
            Dim shown = Ui.Messages(Sub() Ui.Picking(source, Sub() Ui.Raise(f, "mAddFile_Click")))
            Assert.Empty(shown)
            Assert.True(File.Exists(copied))
            ' Added files go to the end of the list.
            Assert.Equal(newFile, list.Items(list.Items.Count - 1))

            ' The second add targets a file that now exists, so the copy fails with a message and
            ' the list keeps one entry per file.
            shown = Ui.Messages(Sub() Ui.Picking(source, Sub() Ui.Raise(f, "mAddFile_Click")))
            Assert.Single(shown)
            Assert.StartsWith("Error in copying", shown(0))
            Assert.Equal(items.Length + 1, list.Items.Count)
        Finally
            f.Close()
            ' Deleting the copy returns the folder to its two items for the next run.
            File.Delete(copied)
            File.Delete(source)
        End Try
    End Sub

    <Fact>
    Public Sub SoundsShowAPictureAndPlayItsSoundInTwoCategories()
        ' Animals come first and open on the Elephant; rbOption2 switches to Birds, which open on
        ' the Chicken.
        Dim f = Ui.Open(Of Evtelor.Mysounds)()
        Assert.Equal("Elephant", f.Button1.Text)
        Assert.NotNull(f.MainPic.Image)
        ' Clicking the picture plays its sound, while the name button speaks the name.
        Dim played = Ui.Output(Sub() Ui.Raise(f, "MainPic_Click"))
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Sounds\Animals\Elephant.mp3", played)
        Dim said = Ui.Output(Sub() f.Button1.PerformClick())
        Assert.Contains("speaks: Elephant", said)

        f.rbOption2.Checked = True
        Assert.Equal("Chicken", f.Button1.Text)
        played = Ui.Output(Sub() f.ButtonSound.PerformClick())
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Sounds\Birds\Chicken.mp3", played)
        ' After music, the sound button plays the picture's sound again.
        Dim song = Path.Combine(Ui.StartupPath, "My Audio", "Song1.mp3")
        ' A song is started through GetSoundFiles; afterwards ButtonSound must still play the
        ' bird, not the song.
        Ui.Output(Sub() Ui.Answer(Of Evtelor.GetSoundFiles)(Sub() f.mPlay.PerformClick(), Sub(d)
                                                                                            d.TextBox1.Text = song
                                                                                            d.ButtonOK.PerformClick()
                                                                                        End Sub))
        played = Ui.Output(Sub() f.ButtonSound.PerformClick())
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Sounds\Birds\Chicken.mp3", played)
        ' Each category wraps at its own count: before the first bird comes the 18th.
        f.PrvBTN.PerformClick()
        Assert.Equal("Turkey", f.Button1.Text)
        ' Next from the last bird wraps back to the first.
        f.NxtBTN.PerformClick()
        Assert.Equal("Chicken", f.Button1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub RhymesPlayTwoRhymes()
        Dim f As Evtelor.Rhymes = Nothing
        Dim played As String = Nothing
        ' Opening and both clicks run inside Messages, so a box shown during load or play would be
        ' closed and counted; none is expected.
        Dim shown = Ui.Messages(Sub()
                                    f = Ui.Open(Of Evtelor.Rhymes)()
                                    played = Ui.Output(Sub() f.ButtonPlay.PerformClick())
                                    played &= Ui.Output(Sub() f.ButtonNext.PerformClick())
                                End Sub)
        Assert.Empty(shown)
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Rhymes\Jack and Jill.mp3", played)
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Rhymes\Alphabet Song.mp3", played)
        Assert.NotNull(f.MainPic.Image)
        ' Next moved the selection to the second rhyme.
        Assert.Equal(1, f.ComboBox1.SelectedIndex)
        ' Before the first rhyme comes the last.
        f.ButtonPrv.PerformClick()
        ' The first Prv went back to index 0, and this second one wraps to the last rhyme.
        played = Ui.Output(Sub() f.ButtonPrv.PerformClick())
        Assert.Contains("MCI play: " & Ui.StartupPath & "\Rhymes\This Old Man.mp3", played)
        f.Close()
    End Sub

    <Fact>
    Public Sub AudioListListsPlaysAndAddsAFile()
        ListPlayAndAdd(Of Evtelor.MyAudioList)("My Audio", {"Song1.mp3", "Song2.wav"}, "Lullaby.mp3")
    End Sub

    <Fact>
    Public Sub VideoListListsPlaysAndAddsAFile()
        ListPlayAndAdd(Of Evtelor.MyVideoList)("My Video", {"Movie1.avi", "Movie2.avi"}, "Cartoon.avi")
    End Sub

    <Fact>
    Public Sub MediaManagerStepsThroughPicturesAndPlaysAChosenSound()
        Dim f = Ui.Open(Of Evtelor.MediaManagement)()
        ' Walks down from the root one name at a time. Expand comes first so that each node's
        ' children are filled before they are searched, and removing empty entries drops the part
        ' before the leading slash.
        Dim open = Function(tree As TreeView, folder As String) As TreeNode
                       Dim node = tree.Nodes(0)
                       For Each name In folder.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                           node.Expand()
                           node = node.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = name)
                       Next
                       tree.SelectedNode = node
                       Application.DoEvents()
                       Return node
                   End Function
        open(f.TreeFiles1, Ui.StartupPath & "/Greenkids")
        ' Label1 reads position/total, so the part after the slash is the total.
        Dim count = f.Label1.Text.Split("/"c)(1)
        Assert.Equal(" 1/" & count, f.Label1.Text)
        ' Every picture is listed, .JPG as well as .jpg.
        Assert.Equal(CStr(Directory.GetFiles(Path.Combine(Ui.StartupPath, "Greenkids")).Length), count.Trim())
        Assert.NotNull(f.PictureBox1.Image)
        Assert.Contains("/Greenkids/", f.TextBox1.Text)
        f.btnNEXT.PerformClick()
        Assert.Equal(" 2/" & count, f.Label1.Text)
        ' Two steps back from picture 2 pass picture 1 and wrap round to the last.
        f.btnPRV.PerformClick()
        f.btnPRV.PerformClick()
        Assert.Equal(count & "/" & count, f.Label1.Text)

        open(f.TreeFiles2, Ui.StartupPath & "/My Audio")
        Assert.Equal({"Song1.mp3", "Song2.wav"}, f.ListBox1.Items.Cast(Of String).ToArray())
        ' This list plays through the media player with a slash-separated path, unlike the
        ' backslash paths of the MCI lists.
        Dim played = Ui.Output(Sub() f.ListBox1.SelectedIndex = 1)
        Assert.Contains("Media player plays: /", played)
        Assert.EndsWith("/My Audio/Song2.wav" & Environment.NewLine, played)

        ' A drive that is not ready shows no folders, and choosing it lists no files.
        f.ComboBox3.SelectedIndex = f.ComboBox3.Items.Add("/media/cdrom-empty")
        Assert.Equal(0, f.TreeFiles3.Nodes(0).Nodes.Count)
        f.TreeFiles3.SelectedNode = f.TreeFiles3.Nodes(0)
        Assert.Equal(0, f.ListBox2.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub RadioStationClickNavigatesAndTheWindowDrags()
        Dim f = Ui.Open(Of Evtelor.OnlineRadio)()
        Dim visited = BrowserEngine.Attach(f.WB)
        ' The engine is attached after Load, and RadioURLs holds each station's address at the
        ' same index.
        f.RadioStations.SelectedIndex = 2
        Assert.Equal({f.RadioURLs.Items(2).ToString()}, visited)

        ' Away from the X pointer (the screen's centre), so that no real mouse move joins the drag;
        ' the X server places the window a moment later: let it settle.
        f.Location = New Point(0, 0)
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        ' The screen position of client point (60,40), taken before the drag moves the window.
        Dim pointer = f.PointToScreen(New Point(60, 40))
        ' Pressed at client point (10,10) and moved to (60,40): the window follows the pointer,
        ' which puts its X at the pointer's screen X minus 10. For example, a pointer at 75 gives
        ' 65.
        Ui.Raise(f, "OnlineRadio_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Ui.Raise(f, "OnlineRadio_MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 40, 0))
        Dim moved = f.Location
        Assert.Equal(pointer.X - 10, moved.X)
        Ui.Raise(f, "OnlineRadio_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 60, 40, 0))
        ' Once the button is released, a move with no button leaves the window where it is.
        Ui.Raise(f, "OnlineRadio_MouseMove", New MouseEventArgs(MouseButtons.None, 0, 90, 90, 0))
        Assert.Equal(moved, f.Location)
        f.Close()
    End Sub

    <Fact>
    Public Sub InternetShowsTheIntroductionGoesToATypedAddressBackAndForward()
        Dim f As Evtelor.Myinternet = Nothing
        ' Opening navigates to the shipped introduction page and reports it on output.
        Dim said = Ui.Output(Sub() f = Ui.Open(Of Evtelor.Myinternet)())
        Dim intro = Ui.StartupPath & "\Internet\Introduction.htm"
        Assert.Contains("Browser navigates: " & intro, said)
        Assert.Equal(intro, f.AxWebBrowser1.Text)

        ' Go with an empty address asks for one and navigates nowhere.
        Assert.Equal({"Enter address and click on GO button"}, Ui.Messages(Sub() f.BtnGo.PerformClick()))
        f.TextBox1.Text = "www.example.org"
        f.BtnGo.PerformClick()
        Assert.Equal("www.example.org", f.AxWebBrowser1.Text)
        f.BtnBack.PerformClick()
        Assert.Equal(intro, f.AxWebBrowser1.Text)
        ' A second Back from the first page leaves the browser there.
        f.BtnBack.PerformClick()
        Assert.Equal(intro, f.AxWebBrowser1.Text)
        f.BtnForward.PerformClick()
        Assert.Equal("www.example.org", f.AxWebBrowser1.Text)

        ' The end of a song puts the music item back to "On".
        f.mPlay.Text = "Play Music - Off"
        ' mPlay was set to Off beforehand, so a later On can only come from the handler that runs
        ' when play ends.
        f.AxMMControl1.FileName = intro
        f.AxMMControl1.Command = "Open"
        f.AxMMControl1.Command = "Play"
        Dim wait = Stopwatch.StartNew()
        ' DoEvents lets that notice be handled; the loop gives up after two seconds, and the
        ' assertion then fails.
        While f.mPlay.Text <> "Play Music - On" AndAlso wait.ElapsedMilliseconds < 2000
            Application.DoEvents()
        End While
        Assert.Equal("Play Music - On", f.mPlay.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveWaterPagesThroughAndSpeaksAPicturesText()
        Dim f = Ui.Open(Of Evtelor.SaveWater)()
        Assert.Equal("Water Cycle", f.Label1.Text)
        f.NextBTN.PerformClick()
        Assert.Equal("Water Saving Tips", f.Label1.Text)
        Assert.NotNull(f.PictureBox2.Image)
        ' Clicking the picture speaks both the page title and the text in TextBox2.
        Dim said = Ui.Output(Sub() Ui.Raise(f, "PictureBox2_Click"))
        Assert.Contains("speaks: Water Saving Tips", said)
        Assert.Contains("speaks: " & f.TextBox2.Text, said)
        ' The fourth page tells of its own topic, not the third's texts. The pages stop at the fifth.
        f.NextBTN.PerformClick()
        ' The third page's texts, kept so the check can show that the fourth page replaced both.
        Dim third = {f.TextBox1.Text, f.TextBox2.Text}
        f.NextBTN.PerformClick()
        Assert.Equal("Use of Water", f.Label1.Text)
        Assert.DoesNotContain(f.TextBox1.Text, third)
        Assert.DoesNotContain(f.TextBox2.Text, third)
        ' Two clicks from the fourth page: the first reaches the fifth, and the second stays
        ' there.
        For page = 1 To 2
            f.NextBTN.PerformClick()
        Next
        Assert.Equal("Water Pollution", f.Label1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EnergySourcesPageThroughAndSpeakAPicturesText()
        Dim f = Ui.Open(Of Evtelor.EnergySources)()
        Assert.Equal("Hydro Energy", f.Label1.Text)
        f.NextBTN.PerformClick()
        Assert.Equal("Wind Power", f.Label1.Text)
        Assert.NotNull(f.PictureBox1.Image)
        Dim said = Ui.Output(Sub() Ui.Raise(f, "PictureBox1_Click"))
        Assert.Contains("speaks: Wind Power", said)
        Assert.Contains("speaks: " & f.TextBox1.Text, said)
        ' Prv from page 2 reaches page 1, and a second Prv stays on it: these pages do not wrap,
        ' unlike the sounds.
        f.PrvBTN.PerformClick()
        f.PrvBTN.PerformClick()
        Assert.Equal("Hydro Energy", f.Label1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TranslateBuildsTheAddressOfTheChosenLanguagePair()
        Dim f = Ui.Open(Of Evtelor.Translate)()
        ' Attached after Load, so only the two translations are recorded.
        Dim visited = BrowserEngine.Attach(f.WebBrowser1)
        f.TextBox1.Text = "good morning"
        f.EnglishToFrenchToolStripMenuItem.PerformClick()
        f.TextBox1.Text = "buenos dias"
        f.SpanishToEnglishToolStripMenuItem.PerformClick()
        ' Each address is the translator's page followed by the source code, the target code and
        ' the text, joined by "|", with the text left unencoded.
        Assert.Equal({"http://translate.google.com/#en|fr|good morning", "http://translate.google.com/#es|en|buenos dias"}, visited)
        ' Moved within 10 pixels of the screen's left edge, the window snaps to it.
        f.Left = 6
        ' 6 is within 10 pixels of the edge, so Left becomes 0 as soon as it is set.
        Assert.Equal(0, f.Left)
        f.Close()
    End Sub
End Class

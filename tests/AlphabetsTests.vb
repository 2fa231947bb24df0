Imports System.Reflection

''' <summary>The alphabet and word forms, each driven as a new user would.</summary>
Public Class AlphabetsTests
    <Fact>
    Public Sub LearnAlphabetsSwitchesCaseAndSaysTheClickedLetter()
        Dim f = Ui.Open(Of Evtelor.LearnAlphabets)()
        Dim said = Ui.Output(Sub()
                                 f.ButtonLow.PerformClick()
                                 Assert.Equal("a", f.ButtonA.Text)
                                 Assert.Equal("z", f.ButtonZ.Text)
                                 f.ButtonA.PerformClick()
                                 f.ButtonUP.PerformClick()
                                 Assert.Equal("Z", f.ButtonZ.Text)
                                 f.ButtonZ.PerformClick()
                             End Sub)
        Assert.Contains("speaks: You have selected lower case alphabets", said)
        ' The trailing newline makes the match exact, so a longer sentence that merely starts with
        ' "a" cannot pass for the spoken letter.
        Assert.Contains("speaks: a" & Environment.NewLine, said)
        Assert.Contains("speaks: Z" & Environment.NewLine, said)
        f.Close()
    End Sub

    <Fact>
    Public Sub CatchAlphabetsPraisesTheYellowLetterAndCorrectsAnother()
        Dim f = Ui.Open(Of Evtelor.CatchAlphabets)()
        ' With its timer off, the yellow letter changes only when the test raises Timer2_Tick
        ' itself.
        f.Timer2.Enabled = False
        ' Only the first 26 buttons of the form's Letter array are taken as the alphabet.
        Dim letters = CType(Ui.Field(f, "Letter"), Button()).Take(26).ToList()
        Dim said = Ui.Output(Sub() Ui.Raise(f, "Timer2_Tick"))
        ' Single also proves that exactly one letter is yellow after the tick.
        Dim yellow = letters.Single(Function(b) b.BackColor = Color.Yellow)
        Assert.Contains("speaks: Catch " & yellow.Text, said)
        Assert.Contains("speaks: Bravo", Ui.Output(AddressOf yellow.PerformClick))
        ' Any letter other than the yellow one must count as a wrong catch.
        Assert.Contains("speaks: Try again", Ui.Output(AddressOf letters.First(Function(b) b IsNot yellow).PerformClick))
        f.Close()
    End Sub

    <Fact>
    Public Sub ColorAlphabetsChangesStyleAndSaysTheClickedLetter()
        Dim f = Ui.Open(Of Evtelor.ColorAlphabets)()
        ' A PictureBox has no PerformClick, so its click handler is raised by name.
        Assert.Contains("speaks: a" & Environment.NewLine, Ui.Output(Sub() Ui.Raise(f, "PictureBoxA_Click")))
        Dim before = f.PictureBoxA.Image
        f.ButtonChange.PerformClick()
        Assert.NotSame(before, f.PictureBoxA.Image)
        ' After a style change the same picture speaks "A", so changing style also changes the
        ' letter case.
        Assert.Contains("speaks: A" & Environment.NewLine, Ui.Output(Sub() Ui.Raise(f, "PictureBoxA_Click")))
        ' Every style's 26 pictures load (ButtonChange walks styles 2 to 15).
        For i = 2 To 15
            f.ButtonChange.PerformClick()
        Next
        Assert.Equal(15, CInt(Ui.Field(f, "ColorSeq")))
        f.Close()
    End Sub

    <Fact>
    Public Sub IdentifyAlphabetsShowsAndSaysATypedLetter()
        Dim f = Ui.Open(Of Evtelor.IdentifyAlphabets)()
        ' A lower-case k shows and speaks as upper-case K while upper case is selected.
        Dim said = Ui.Output(Sub() Ui.Raise(f, "ButtonLetter_KeyPress", New KeyPressEventArgs("k"c)))
        Assert.Equal("K", f.ButtonLetter.Text)
        Assert.Contains("speaks: K", said)
        ' This button switches to lower case, which the next check sees as M turning into m.
        f.ToolStripButton2.PerformClick()
        said = Ui.Output(Sub()
                             Ui.Raise(f, "ButtonLetter_KeyPress", New KeyPressEventArgs("M"c))
                             Ui.Raise(f, "ButtonLetter_KeyPress", New KeyPressEventArgs("5"c))
                         End Sub)
        Assert.Equal("m", f.ButtonLetter.Text)
        Assert.EndsWith(" speaks: m", said.TrimEnd())
        ' One output line only: the digit 5 is neither shown nor spoken.
        Assert.Single(said.Trim().Split(ControlChars.Lf))
        f.Close()
    End Sub

    <Fact>
    Public Sub MissingLettersAcceptsTheMissingLetterAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.MissingLetters)()
        ' The tick is raised by hand to set up one puzzle, in which exactly one of the four
        ' buttons shows "?".
        Ui.Raise(f, "Timer1_Tick")
        Dim missing = CStr(Ui.Field(f, "MissingLetter"))
        Assert.Single({f.Button1, f.Button2, f.Button3, f.Button4}.Where(Function(b) b.Text = "?"))
        Dim letters = CType(Ui.Field(f, "Letter"), Button()).Take(26).ToList()
        ' A wrong letter must speak both the rebuke and the letter that was missing.
        Dim said = Ui.Output(AddressOf letters.First(Function(b) b.Text <> missing).PerformClick)
        Assert.Contains("speaks: Wrong answer", said)
        Assert.Contains("speaks: Right answer is " & missing, said)
        Assert.Contains("speaks: Bravo", Ui.Output(AddressOf letters.Single(Function(b) b.Text = missing).PerformClick))
        ' After the right answer Timer1 is still enabled, so the game goes on.
        Assert.True(f.Timer1.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub LearnWordsShowsALettersPicturesAndAClickNamesTheRightOne()
        ' A red picture, added through Settings > Add pictures as "bee", tells its thumbnail apart.
        Dim red = Path.Combine(Path.GetTempPath(), "red" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".bmp")
        ' The random file name keeps parallel runs from sharing the picture; it is deleted in the
        ' Finally block.
        Using b As New Bitmap(8, 8)
            Graphics.FromImage(b).Clear(Color.Red)
            b.Save(red, Imaging.ImageFormat.Bmp)
        End Using
        ' The added picture lands in the program's own Pictures folder and is deleted again in
        ' Finally.
        Dim added = Path.Combine(Ui.StartupPath, "Pictures", "bee.bmp")
        Dim f As Evtelor.LearnWords = Nothing
        ' No message box may appear while the form opens.
        Assert.Empty(Ui.Messages(Sub() f = Ui.Open(Of Evtelor.LearnWords)()))
        Try
            ' The letter A shows the shipped pictures ant and apple.
            Assert.Equal({"ant", "apple"}, ClickThumbnails(f).Keys.OrderBy(Function(w) w))
            f.BTN02.PerformClick()
            Assert.Equal({"ball"}, ClickThumbnails(f).Keys)
            Assert.Equal("BALL", f.DisplayBTN.Text)
            Dim answered = False
            ' mAddPics opens the AddPictures dialog modally and does not return until it closes,
            ' so the dialog is answered from a timer ticking inside its message loop; answered
            ' keeps a later tick from answering a second time.
            Dim answer As New Timer With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        Dim dlg = Application.OpenForms.OfType(Of Evtelor.AddPictures)().FirstOrDefault()
                                        If dlg Is Nothing OrElse answered Then Return
                                        answered = True
                                        Ui.Picking(red, AddressOf dlg.ButtonPic.PerformClick)
                                        dlg.TextBox2.Text = "bee"
                                        dlg.ButtonOK.PerformClick()
                                    End Sub
            answer.Start()
            f.mAddPics.PerformClick()
            ' The timer is disposed only after the dialog has closed and mAddPics has returned.
            answer.Dispose()
            Assert.True(File.Exists(added))
            Dim shown = ClickThumbnails(f)
            Assert.Equal({"ball", "bee"}, shown.Keys.OrderBy(Function(w) w))
            ' The same pixel is red in the bee thumbnail and not in the ball one, so each
            ' thumbnail shows its own picture.
            Assert.Equal(Color.Red.ToArgb(), shown("bee").GetPixel(37, 37).ToArgb())
            Assert.NotEqual(Color.Red.ToArgb(), shown("ball").GetPixel(37, 37).ToArgb())

            ' A file that is no picture takes no slot, and the picture after it keeps its name;
            ' sixteen pictures fill the fifteen slots.
            Dim apple = Path.Combine(Ui.StartupPath, "Pictures", "apple.jpg")
            Dim fill = Sub(names As String())
                           ' fnames and FillPictures are private, so the file list is set and the
                           ' fill run through reflection, inside Ui.Messages, whose result is not
                           ' checked here.
                           f.GetType().GetField("fnames", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, names)
                           Ui.Messages(Sub() f.GetType().GetMethod("FillPictures", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing))
                       End Sub
            File.WriteAllText(red & ".txt", "not a picture")
            fill({red & ".txt", apple})
            ' The text file takes no slot, and apple still speaks its own name.
            Assert.Equal({"apple"}, ClickThumbnails(f).Keys)
            fill(Enumerable.Repeat(apple, 16).ToArray())
            ' Sixteen copies of one picture leave fifteen visible thumbnails.
            Assert.Equal(15, f.PicBox.Controls.OfType(Of PictureBox)().Count(Function(p) p.Visible))
        Finally
            ' Cleanup runs even when an assertion fails, so the added picture never stays in the
            ' Pictures folder.
            f.Close()
            File.Delete(added)
            File.Delete(red)
            File.Delete(red & ".txt")
        End Try
    End Sub

    <Fact>
    Public Sub SpellwordsFillsInATypedWordAndRefusesAWrongLetter()
        Dim f = Ui.Open(Of Evtelor.Spellwords)()
        Dim word = CStr(Ui.Field(f, "PicName"))
        Assert.Contains(word, {"cat", "dog", "sun"})
        ' The box starts with one star for each of the word's three letters.
        Assert.Equal("***", f.TextBox1.Text)
        Assert.Contains("speaks: " & word, Ui.Output(Sub() Ui.Raise(f, "PictureBox1_Click")))
        ' x occurs in none of cat, dog and sun, so it is always a wrong letter.
        Dim said = Ui.Output(Sub() Ui.Raise(f, "BTNPicno_KeyPress", New KeyPressEventArgs("x"c)))
        Assert.Contains("speaks: Wrong letter, try again", said)
        Assert.Equal("***", f.TextBox1.Text)
        Ui.Raise(f, "BTNPicno_KeyPress", New KeyPressEventArgs(word(0)))
        ' The right first letter replaces the first star in upper case.
        Assert.Equal(UCase(word(0)) & "**", f.TextBox1.Text)
        Ui.Raise(f, "BTNPicno_KeyPress", New KeyPressEventArgs(word(1)))
        said = Ui.Output(Sub() Ui.Raise(f, "BTNPicno_KeyPress", New KeyPressEventArgs(word(2))))
        Assert.Contains("speaks: Well done", said)
        ' Finishing the word moves on to picture number 2 and to a new word.
        Assert.Equal("2", f.BTNPicno.Text)
        Assert.NotEqual(word, CStr(Ui.Field(f, "PicName")))
        f.Close()
    End Sub

    <Fact>
    Public Sub TextTwistTakesAValidWordAndRefusesAnInvalidOne()
        Dim f = Ui.Open(Of Evtelor.TextTwist)()
        f.mnu_NewGame.PerformClick()
        Dim chosen = CStr(Ui.Field(f, "ChoosenWord"))
        Dim possible = CType(Ui.Field(f, "PossibleWords"), ArrayList).Cast(Of String).ToList()
        ' A possible word shorter than the chosen word is taken as a valid answer.
        Dim valid = possible.First(Function(w) w.Length < chosen.Length)
        Dim letters = {f.Button1, f.Button2, f.Button3, f.Button4, f.Button5}
        Dim typeWord = Sub(w As String)
                           For Each c In w
                               ' Each letter takes the first enabled button showing it.
                               letters.First(Function(b) b.Enabled AndAlso b.Text = c).PerformClick()
                           Next
                       End Sub
        typeWord(valid)
        f.btn_Submit.PerformClick()
        Assert.True(f.lbl_Notes.Visible)
        Assert.Equal("Correct Word (" & valid & ")", f.lbl_Notes.Text)
        Assert.Equal({valid}, f.listbox_CorrectWords.Items.Cast(Of String))
        ' Three distinct buttons whose letters form no possible word; First throws if every such
        ' triple is possible.
        Dim invalid = (From a In letters From b In letters From c In letters
                       Where a IsNot b AndAlso b IsNot c AndAlso a IsNot c
                       Select a.Text & b.Text & c.Text).First(Function(w) Not possible.Contains(w))
        typeWord(invalid)
        f.btn_Submit.PerformClick()
        Assert.StartsWith("Sorry, this word does not supported", f.lbl_Notes.Text)
        Assert.Equal(1, f.listbox_CorrectWords.Items.Count)
        ' Time runs out: the player is told and sees every possible word.
        f.GetType().GetField("GameTimerSec", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, 1)
        Ui.Raise(f, "TimerGame_Tick")
        Assert.Equal("Game Over, Time is up", f.lbl_Notes.Text)
        ' When time runs out every possible word is listed, not only the one found.
        Assert.Equal(possible.Count, f.listbox_CorrectWords.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddPicturesReturnsTheChosenFileAndWord()
        Dim picture = Path.Combine(Ui.StartupPath, "Pictures", "apple.jpg")
        Dim f = Ui.Open(Of Evtelor.AddPictures)()
        ' OK with nothing chosen is refused with a single message.
        Assert.Equal({"Incomplete picture values"}, Ui.Messages(AddressOf f.ButtonOK.PerformClick))
        ' Refused, the dialog stays open: OK's own result is taken back.
        Assert.Equal(DialogResult.None, f.DialogResult)
        Ui.Picking(picture, AddressOf f.ButtonPic.PerformClick)
        ' The file name goes in TextBox1 and the same name without its extension in TextBox2.
        Assert.Equal("apple.jpg", f.TextBox1.Text)
        Assert.Equal("apple", f.TextBox2.Text)
        f.TextBox2.Text = ""
        Assert.Equal({"Incomplete picture values"}, Ui.Messages(AddressOf f.ButtonOK.PerformClick))
        f.TextBox2.Text = "red apple"
        f.ButtonOK.PerformClick()
        Assert.Equal(picture, f.NewFileName)
        ' The picture name is the typed word with the chosen file's extension.
        Assert.Equal("red apple.jpg", f.NewPicName)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MywordOpensEditsAndSavesATextFile()
        Dim dir = Path.Combine(Path.GetTempPath(), "myword" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "story.txt"), "Once upon a time")
        Dim f = Ui.Open(Of Evtelor.Myword)()
        ' Ui.Picking answers the open dialog with this path while mnuOpen_Click runs.
        Ui.Picking(Path.Combine(dir, "story.txt"), Sub() Ui.Raise(f, "mnuOpen_Click"))
        Assert.Equal("Once upon a time", f.txtcontent.Text)
        f.txtcontent.AppendText(" there was a cat.")
        Assert.Contains("speaks: Once upon a time there was a cat.", Ui.Output(Sub() Ui.Raise(f, "bRead_Click")))
        Ui.Picking(Path.Combine(dir, "new.txt"), Sub() Ui.Raise(f, "mnuSave_Click"))
        ' TrimEnd lets the saved file end with a line break.
        Assert.Equal("Once upon a time there was a cat.", File.ReadAllText(Path.Combine(dir, "new.txt")).TrimEnd())
        f.Close()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>Clicks each shown thumbnail; returns the spoken word and the picture it showed.</summary>
    Private Shared Function ClickThumbnails(ByVal f As Evtelor.LearnWords) As Dictionary(Of String, Bitmap)
        Dim shown As New Dictionary(Of String, Bitmap)
        For Each pic In f.PicBox.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible)
            ' OnClick is protected and a PictureBox has no PerformClick, so the click is raised
            ' through reflection.
            Dim said = Ui.Output(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, {EventArgs.Empty}))
            ' The spoken word is the text after "speaks: ", which is 8 characters long.
            Dim word = said.Substring(said.IndexOf("speaks: ") + 8).Trim()
            ' A click must also show the same picture in DisplayPic.
            Assert.Same(pic.BackgroundImage, f.DisplayPic.Image)
            ' Add throws on a repeated word, so two thumbnails that speak the same word fail the
            ' test.
            shown.Add(word, CType(pic.BackgroundImage, Bitmap))
        Next
        Return shown
    End Function
End Class

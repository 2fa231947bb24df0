''' <summary>
''' The numbers and maths activities and the calculator, driven through their own forms.
''' </summary>
Public Class NumbersTests
    ''' <summary>Pumps the form's messages (its timers) until the condition holds.</summary>
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        ' A 30-second limit turns a condition that never holds into a failure instead of a hang.
        Dim limit = DateTime.Now.AddSeconds(30)
        ' The condition is checked first, so one that is already true returns without pumping.
        Do Until condition()
            Assert.True(DateTime.Now < limit, "timed out")
            ' DoEvents runs the form's pending messages, its timer ticks among them, on the test
            ' thread; the short sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub


    <Fact>
    Public Sub MyNumbersPagesAndSaysTheClickedNumber()
        Dim f = Ui.Open(Of Evtelor.MyNumbers)()
        Try
            Assert.Equal("1", f.Button1.Text)
            ' Each page shows ten numbers, so the next page starts at 11.
            Ui.Raise(f, "ButtonNxt_Click")
            Assert.Equal("11", f.Button1.Text)
            Ui.Raise(f, "ButtonPrv_Click")
            ' Two steps back from 11 go past the first page and wrap to the last page, 91 to 100.
            Ui.Raise(f, "ButtonPrv_Click")
            Assert.Equal("91", f.Button1.Text)
            Assert.Equal("100", f.Button10.Text)
            ' Button3 on that page holds 93.
            Assert.Contains("speaks: 93", Ui.Output(Sub() Ui.Raise(f, "Button3_Click")))
            ' The music control's Done resets the music item when a tune has played.
            f.mPlay.Text = "Play Music - Off"
            f.AxMMControl1.FileName = Path.Combine(Ui.StartupPath, "System Files", "logo.ico")
            f.AxMMControl1.Command = "Open"
            f.AxMMControl1.Command = "Play"
            WaitFor(Function() f.mPlay.Text = "Play Music - On")
        Finally
            ' Disposing in Finally stops the form and its timers even when an assertion fails.
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CatchNumbersPraisesTheYellowNumber()
        Dim f = Ui.Open(Of Evtelor.CatchNumbers)()
        Try
            ' Raising Timer2's tick by hand starts a round at once instead of waiting for the
            ' timer.
            Dim said = Ui.Output(Sub() Ui.Raise(f, "Timer2_Tick"))
            ' Single requires exactly one yellow button in the round.
            Dim yellow = f.GroupBox1.Controls.OfType(Of Button)().Single(Function(b) b.BackColor = Color.Yellow)
            Assert.Contains("speaks: Catch " & yellow.Text, said)
            Assert.Contains("speaks: Bravo", Ui.Output(Sub() yellow.PerformClick()))
            ' MissingLetter holds the round's target, and any button with other text counts as a
            ' wrong catch.
            Dim other = f.GroupBox1.Controls.OfType(Of Button)().First(Function(b) b.Text <> CStr(Ui.Field(f, "MissingLetter")))
            Assert.Contains("speaks: Try again", Ui.Output(Sub() other.PerformClick()))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub IdentifyNumbersShowsAndSaysATypedDigit()
        Dim f = Ui.Open(Of Evtelor.IdentifyNumbers)()
        Try
            ' The key is sent as a KeyPress on the button, as typing would send it.
            Dim said = Ui.Output(Sub() Ui.Raise(f, "ButtonLetter_KeyPress", New KeyPressEventArgs("7"c)))
            Assert.Equal("7", f.ButtonLetter.Text)
            Assert.Contains("speaks: 7", said)
            ' Only 1 to 9 are taken.
            Assert.Equal("", Ui.Output(Sub() Ui.Raise(f, "ButtonLetter_KeyPress", New KeyPressEventArgs("0"c))))
            Assert.Equal("7", f.ButtonLetter.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Waits for the form's timer to set a round, picks the right one of its two answer buttons,
    ''' then in the next round the wrong one.
    ''' </summary>
    Private Shared Sub AnswerTwoRounds(ByVal f As Form, ByVal timer As Timer, ByVal one As Button, ByVal other As Button)
        ' The round is ready once the timer has switched itself off.
        WaitFor(Function() Not timer.Enabled)
        ' gen_answer is the form's private answer, compared as text with the button captions.
        Dim answer = CStr(Ui.Field(f, "gen_answer"))
        Dim right = If(one.Text = answer, one, other)
        Assert.Contains("speaks: Well done", Ui.Output(Sub() right.PerformClick()))
        ' If the click restarted the timer, this wait lets the next round be set before its answer
        ' is read.
        WaitFor(Function() Not timer.Enabled)
        answer = CStr(Ui.Field(f, "gen_answer"))
        ' Takes whichever of the two buttons does not hold the answer.
        Dim wrong = If(one.Text = answer, other, one)
        Dim said = Ui.Output(Sub() wrong.PerformClick())
        Assert.Contains("speaks: Wrong answer", said)
        ' A wrong choice is answered with the right answer spoken too.
        Assert.Contains("speaks: Right answer is " & answer, said)
    End Sub

    <Fact>
    Public Sub NumcountingAcceptsTheRightCountAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.numcounting)()
        Try
            WaitFor(Function() Not f.Timer1.Enabled)
            ' The round shows as many pictures as its answer, five to a row, 50 px apart.
            Dim board = CType(f.MainPic.Image, Bitmap)
            Dim shown = 0
            For cell = 0 To 19
                ' One point is sampled per cell of a 5 by 4 grid, 26 px into each 50 px square, so
                ' at most 20 pictures count; cell 7 (column 2, row 1) is read at (126, 76).
                If board.GetPixel(26 + (cell Mod 5) * 50, 26 + (cell \ 5) * 50).ToArgb() = Color.White.ToArgb() Then shown += 1
            Next
            ' The number of white samples must equal the answer.
            Assert.Equal(CInt(Ui.Field(f, "gen_answer")), shown)
            AnswerTwoRounds(f, f.Timer1, f.Button2, f.Button3)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MissingNumbersAcceptsTheRightNumberAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.MissingNumbers)()
        Try
            WaitFor(Function() Not f.Timer1.Enabled)
            ' MissingNumber is the form's private answer.
            Dim missing = CInt(Ui.Field(f, "MissingNumber"))
            Dim shown = {f.Button1, f.Button2, f.Button3, f.Button4}.Select(Function(b) b.Text).ToList()
            ' One of the four buttons shows ? in place of the missing number.
            Dim gap = shown.IndexOf("?")
            ' known is any position other than the gap: 0, or 1 when the gap is first.
            Dim known = If(gap = 0, 1, 0)
            ' The four numbers go up by one, so missing = known value + (gap - known); for 4, ?,
            ' 6, 7 the gap is 1, and 4 + 1 - 0 gives 5.
            Assert.Equal(CInt(shown(known)) + gap - known, missing)
            ' The first 20 buttons of the private Letter array are the answer tiles.
            Dim tiles = CType(Ui.Field(f, "Letter"), Button()).Take(20).ToList()
            Dim said = Ui.Output(Sub() tiles.First(Function(b) b.Text <> CStr(missing)).PerformClick())
            Assert.Contains("speaks: Wrong answer", said)
            ' The expected text keeps the two spaces before the number, as spoken.
            Assert.Contains("speaks: Right answer is  " & missing, said)
            ' Single requires exactly one tile with the missing number.
            Assert.Contains("speaks: Bravo", Ui.Output(Sub() tiles.Single(Function(b) b.Text = CStr(missing)).PerformClick()))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ScrambleNumbersSlidesATileBesideTheBlankOnly()
        Dim f = Ui.Open(Of Evtelor.ScrambleNumbers)()
        Try
            ' Tiles are found by name, BTN01 to BTN16, row by row on a 4 by 4 board.
            Dim tile = Function(n As Integer) CType(f.ScrmBox.Controls("BTN" & n.ToString("00")), Button)
            Assert.Equal(New Point(10, 10), tile(1).Location)
            ' Tile 16 at (220, 190) puts the columns 70 px apart and the rows 60 px apart from
            ' (10, 10), and it starts as the blank.
            Assert.Equal(New Point(220, 190), tile(16).Location)
            ' 12 is above the blank, so it slides down into tile 16 and leaves a black blank.
            tile(12).PerformClick()
            Assert.Equal("12", tile(16).Text)
            Assert.Equal("", tile(12).Text)
            Assert.Equal(Color.Black, tile(12).BackColor)
            ' 13 starts the row below the blank's, and 1 is far from it.
            tile(13).PerformClick()
            tile(1).PerformClick()
            ' Neither click moved anything, because neighbours are found by row and column, not by
            ' adjacent numbers.
            Assert.Equal("13", tile(13).Text)
            Assert.Equal("1", tile(1).Text)
            Assert.Equal("", tile(12).Text)
            ' After a scramble the game knows where the blank went, and the tile above or below it
            ' slides in.
            Ui.Raise(f, "ScrmBTN_Click")
            ' The blank's number is read from its name, after the three letters BTN.
            Dim blank = CInt(f.ScrmBox.Controls.OfType(Of Button)().Single(Function(b) b.Text = "").Name.Substring(3))
            Assert.Equal(Color.Black, tile(blank).BackColor)
            ' Blank_Index, the form's private record of the blank, must name the same tile.
            Assert.Equal(blank, CInt(Ui.Field(f, "Blank_Index")))
            ' A tile in rows 2 to 4 (number above 4) takes the tile above it; on the top row, the
            ' tile below.
            Dim neighbour = If(blank > 4, blank - 4, blank + 4)
            Dim moved = tile(neighbour).Text
            tile(neighbour).PerformClick()
            Assert.Equal(moved, tile(blank).Text)
            Assert.Equal("", tile(neighbour).Text)
            ' Every scramble can be solved: the order of the tiles has the parity of the blank's
            ' distance from its corner.
            For round = 1 To 6
                Ui.Raise(f, "ScrmBTN_Click")
                ' The board is read row by row, with the blank counted as 16.
                Dim cells = Enumerable.Range(1, 16).Select(Function(n) If(tile(n).Text = "", 16, CInt(tile(n).Text))).ToArray()
                ' Counts the pairs a < b whose values are out of order; b runs from a + 1 to 15.
                Dim inversions = (From a In Enumerable.Range(0, 16) From b In Enumerable.Range(a + 1, 15 - a) Where cells(a) > cells(b)).Count()
                Dim hole = Array.IndexOf(cells, 16)
                ' hole \ 4 and hole Mod 4 give the blank's row and column from 0, so 6 minus both
                ' is its distance from the bottom-right corner and is never negative. One slide of
                ' 12 from the solved board gives hole 11, distance 1, and 7 inversions, both odd.
                Assert.Equal((6 - hole \ 4 - hole Mod 4) Mod 2, inversions Mod 2)
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SpellNumbersFillsInOneAndRefusesAWrongLetter()
        Dim f = Ui.Open(Of Evtelor.SpellNumbers)()
        Try
            ' Letters go in as KeyPress events on Button1.
            Dim type = Sub(c As Char) Ui.Raise(f, "Button1_KeyPress", New KeyPressEventArgs(c))
            ' Three stars mean the word to spell has three letters.
            Assert.Equal("***", f.TextBox1.Text)
            Assert.Contains("speaks: Wrong letter, try again", Ui.Output(Sub() type("x"c)))
            Assert.Equal("***", f.TextBox1.Text)
            ' Letters count whatever their case and fill in as capitals, one at a time, in order.
            type("o"c)
            type("N"c)
            Assert.Equal("ON*", f.TextBox1.Text)
            ' The last letter completes the word and is praised.
            Assert.Contains("speaks: Well done", Ui.Output(Sub() type("e"c)))
            Assert.Equal("ONE", f.TextBox1.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NumtowordsSaysTheNumberInWords()
        Dim f = Ui.Open(Of Evtelor.Numtowords)()
        Try
            f.TextBoxNum.Text = "12345"
            Dim said = Ui.Output(Sub() Ui.Raise(f, "BtnConvert_Click"))
            ' 12345 is read in groups: Twelve Thousand, then Three Hundred Forty Five.
            Assert.Equal("Twelve Thousand Three Hundred Forty Five", f.TextBoxword.Text)
            Assert.Contains("speaks: Twelve Thousand Three Hundred Forty Five", said)
            ' Leading zeros are ignored, 000 gives Zero, and the empty hundreds group of 90010
            ' adds no words.
            For Each c In {New String() {"000", "Zero"}, New String() {"007", "Seven"}, New String() {"90010", "Ninety Thousand Ten"}}
                f.TextBoxNum.Text = c(0)
                Ui.Raise(f, "BtnConvert_Click")
                Assert.Equal(c(1), f.TextBoxword.Text)
            Next
            f.TextBoxNum.Text = ""
            ' Empty input shows exactly one message.
            Assert.Equal("Enter number and click", Assert.Single(Ui.Messages(Sub() Ui.Raise(f, "BtnConvert_Click"))))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NumbersAddAcceptsTheRightSumAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.NumbersAdd)()
        Try
            WaitFor(Function() Not f.Timer1.Enabled)
            ' The answer must be the sum of the two numbers shown.
            Assert.Equal(CInt(f.AddBTN1.Text) + CInt(f.AddBTN2.Text), CInt(Ui.Field(f, "gen_answer")))
            AnswerTwoRounds(f, f.Timer1, f.Button2, f.Button3)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NumbersSubAcceptsTheRightDifferenceAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.NumbersSub)()
        Try
            WaitFor(Function() Not f.Timer1.Enabled)
            ' The subtraction form uses the same button names, and its answer is the first number
            ' minus the second.
            Assert.Equal(CInt(f.AddBTN1.Text) - CInt(f.AddBTN2.Text), CInt(Ui.Field(f, "gen_answer")))
            AnswerTwoRounds(f, f.Timer1, f.Button2, f.Button3)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MathMultiShowsThreeTimesFourAsTwelvePictures()
        Dim f = Ui.Open(Of Evtelor.MathMulti)()
        Try
            ' Button3 and then Button14 choose 3 times 4, and the padded texts must match space
            ' for space.
            Ui.Raise(f, "Button3_Click")
            Dim said = Ui.Output(Sub() Ui.Raise(f, "Button14_Click"))
            Assert.Equal(" 3 x  4 =  12", f.DisplayBTN.Text)
            Assert.Equal(" 3 x 4 =  12", f.Button14.Text)
            Assert.Contains("speaks:  3 4 are  12", said)
            ' Pictures go in rows as long as the table's number, 34 px apart and 32 px down.
            Dim grid = CType(f.MainPic.Image, Bitmap)
            Dim shown As New List(Of Point)
            For row = 0 To 9
                For col = 0 To 9
                    ' Samples a 10 by 10 grid at 22 + 34·col, 24 + 32·row; any sample that is not
                    ' white counts as a picture.
                    If grid.GetPixel(22 + col * 34, 24 + row * 32).ToArgb() <> Color.White.ToArgb() Then shown.Add(New Point(col, row))
                Next
            Next
            Assert.Equal(12, shown.Count)
            ' Rows are the outer loop, so the last point found is the last picture placed: 12
            ' pictures in rows of 3 end at column 2 of row 3.
            Assert.Equal(New Point(2, 3), shown.Last())
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MathTablesListsATable()
        Dim f = Ui.Open(Of Evtelor.MathTables)()
        Try
            ' TableNumber is the form's private current table.
            Dim table = CInt(Ui.Field(f, "TableNumber"))
            For k = 1 To 10
                ' BTN21 to BTN30 show the table number, and BTN31 to BTN40 show its products, so
                ' for table 7 BTN33 shows 21. Find searches nested controls, and Single requires
                ' one match each.
                Assert.Equal(CStr(table), f.Controls.Find("BTN" & (20 + k), True).Single().Text)
                Assert.Equal(CStr(table * k), f.Controls.Find("BTN" & (30 + k), True).Single().Text)
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AsciiShows65AsA41And101()
        Dim f = Ui.Open(Of Evtelor.ASCII)()
        Try
            ' There is one row per code from 0 to 255.
            Assert.Equal(256, f.ListView1.Items.Count)
            Dim row = f.ListView1.Items(65).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)
            ' Row 65 reads decimal, then character, then 65 in hex (4·16 + 1 = 41) and in octal
            ' (1·64 + 1 = 101).
            Assert.Equal({"65", "A", "41", "101"}, row)
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Presses calculator keys as a mouse click does.</summary>
    Private Shared Sub Press(ByVal ParamArray keys As Evtelor.CustomButton())
        For Each key In keys
            ' The event sits at the key's centre, so the release falls inside the key, as a real
            ' click would.
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, key.Width \ 2, key.Height \ 2, 0)
            ' Down and then up, in that order, make the key act.
            key.DoMouseDown(e)
            key.DoMouseUp(e)
        Next
    End Sub

    <Fact>
    Public Sub CalculatorAddsAndShowsTheSumInEachRadix()
        Dim f = Ui.Open(Of Evtelor.frmCalculator)()
        Try
            ' Load goes on past the LED font's registration and sets the display's font.
            Assert.Equal(GraphicsUnit.Pixel, f.OutputWindow.Font.Unit)
            ' 12 + 30 = 42.
            Press(f.btn1, f.btn2, f.btnPlus, f.btn3, f.btn0, f.btnEquals)
            Assert.Equal("42", f.OutputWindow.Text)
            Dim shown As New List(Of String)
            For Each radix In {f.rbHex, f.rbBinary, f.rbOctal, f.rbRom, f.rbDecimal}
                ' Checking a radix button redraws the display in that radix: 42 is 2A (2·16 + 10),
                ' 101010, 52 (5·8 + 2) and XLII, then 42 again.
                radix.Checked = True
                shown.Add(f.OutputWindow.Text)
            Next
            Assert.Equal({"2A", "101010", "52", "XLII", "42"}, shown)
            ' The square root of 9 is 3.
            Press(f.btnClear, f.btn9, f.btnSquareRoot)
            Assert.Equal("3", f.OutputWindow.Text)
            ' A key that is off in this radix does nothing.
            Press(f.btnA)
            Assert.Equal("3", f.OutputWindow.Text)
            ' 0! is 1.
            Press(f.btnClear, f.btn0, f.btnFactorial)
            Assert.Equal("1", f.OutputWindow.Text)
            ' The root of FF is 15.97, shown rounded.
            f.rbHex.Checked = True
            ' FF is 255, and its root rounds to 16, shown in hex as 10.
            Press(f.btnClear, f.btnF, f.btnF, f.btnSquareRoot)
            Assert.Equal("10", f.OutputWindow.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CalculatorReadsKeysTypedOnTheKeyboard()
        Dim f = Ui.Open(Of Evtelor.frmCalculator)()
        Try
            ' Backspace removes the 7, so the keys make 12 + 30, and Enter gives 42.
            For Each key In {Keys.D1, Keys.D2, Keys.Add, Keys.D3, Keys.D0, Keys.D7, Keys.Back, Keys.Enter}
                Ui.Raise(f, "frmCalculator_KeyDown", New KeyEventArgs(key))
            Next
            Assert.Equal("42", f.OutputWindow.Text)
            ' Letters press only in the radix that has them.
            Ui.Raise(f, "frmCalculator_KeyDown", New KeyEventArgs(Keys.Escape))
            Ui.Raise(f, "frmCalculator_KeyDown", New KeyEventArgs(Keys.F))
            ' Escape clears the display to 0., and F is ignored in decimal.
            Assert.Equal("0.", f.OutputWindow.Text)
            f.rbHex.Checked = True
            Ui.Raise(f, "frmCalculator_KeyDown", New KeyEventArgs(Keys.F))
            ' In hex the same key enters F.
            Assert.Equal("F", f.OutputWindow.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CalculatorPointSignSubtractionRomanAndAbout()
        Dim f = Ui.Open(Of Evtelor.frmCalculator)()
        Try
            ' A point pressed first gets a leading zero.
            Press(f.btnDecimal, f.btn5)
            Assert.Equal("0.5", f.OutputWindow.Text)
            ' The sign key negates the number being typed.
            Press(f.btnClear, f.btn2, f.btnDecimal, f.btn5, f.btnPlusMinus)
            Assert.Equal("-2.5", f.OutputWindow.Text)
            ' On the second number, sign and inverse leave the waiting first operand alone.
            Press(f.btnClear, f.btn5, f.btnPlus, f.btn3, f.btnPlusMinus, f.btnEquals)
            ' 5 + (-3) = 2.
            Assert.Equal("2", f.OutputWindow.Text)
            Press(f.btnClear, f.btn2, f.btnPlus, f.btn4, f.btnInverse, f.btnEquals)
            ' 2 + 1/4 = 2.25.
            Assert.Equal("2.25", f.OutputWindow.Text)
            Press(f.btnClear)
            f.rbHex.Checked = True
            Press(f.btn1, f.btn0, f.btnMinus, f.btn1, f.btnEquals)
            ' Hex 10 is 16, and 16 - 1 = 15, shown as F.
            Assert.Equal("F", f.OutputWindow.Text)
            f.rbRom.Checked = True
            Press(f.btnClear, f.btnV, f.btnI)
            f.rbDecimal.Checked = True
            ' VI entered in Roman shows as 6 once back in decimal.
            Assert.Equal("6", f.OutputWindow.Text)
            ' A Roman fraction is rounded, and four hex F's read as 65535, not -1.
            f.rbRom.Checked = True
            Press(f.btnClear, f.btnX, f.btnI, f.btnX, f.btnDivide, f.btnI, f.btnI, f.btnEquals)
            ' XIX / II is 19 / 2 = 9.5, which shows as X.
            Assert.Equal("X", f.OutputWindow.Text)
            f.rbHex.Checked = True
            Press(f.btnClear, f.btnF, f.btnF, f.btnF, f.btnF, f.btnPlus, f.btn1, f.btnEquals)
            ' FFFF is 65535, and 65535 + 1 = 65536 is 10000 in hex.
            Assert.Equal("10000", f.OutputWindow.Text)
            ' About tells of the program that runs (here the test runner).
            Dim about = Assert.Single(Ui.Messages(Sub() Press(f.btnAbout)))
            ' Builds the expected text from the entry assembly's title and version, and under a
            ' test the entry assembly is the runner's.
            Dim info As New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(Reflection.Assembly.GetEntryAssembly())
            Assert.StartsWith(info.Title & " " & info.Version.ToString(), about)
        Finally
            f.Dispose()
        End Try
    End Sub
End Class

Imports System.Reflection

''' <summary>
''' Drives the time and game activities by calling their private handlers and reading their private
''' fields through reflection, and steps their timers by hand so results do not depend on real
''' ticks.
''' </summary>
Public Class TimeGamesTests
    ''' <summary>Clicks a control as the user does: only an enabled one, with itself as sender.</summary>
    Private Shared Sub Click(ByVal c As Control)
        ' The message names the control, so a failure points at the click that could not be made.
        ' OnClick is protected and is reached through reflection; it raises Click with the control
        ' as sender, and DoEvents then runs whatever the click posted.
        Assert.True(c.Enabled, c.Name & " is disabled")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' Searches nested containers too, takes the first match, and throws if the name is absent.
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Pos(ByVal segment As Object) As Point
        ' Reads public fields X and Y by reflection, so it works for whatever type the game uses
        ' for a position.
        Return New Point(CInt(segment.GetType().GetField("X").GetValue(segment)), CInt(segment.GetType().GetField("Y").GetValue(segment)))
    End Function

    <Fact>
    Public Sub ClockShowsTheTimeAndStepsHoursAndMinutes()
        Dim f = Ui.Open(Of Evtelor.Clock)()
        ' With the timer off, only the manual ticks below advance the clock, so each step is
        ' known.
        f.Timer1.Enabled = False
        Dim tick = Sub() GetType(Evtelor.Clock).GetMethod("Timer1_Elapsed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, Nothing})
        ' Hours after 12 drop by 12 and nothing is padded: 14:05:09 shows as "2:5:9".
        Dim shown = Function(t As Date) (t.Hour - If(t.Hour > 12, 12, 0)) & ":" & t.Minute & ":" & t.Second
        ' Taken before the tick and compared alongside the time after it, since the second may
        ' turn over in between.
        Dim before = Now
        tick()
        Assert.Contains(f.DispBTN.Text, {shown(before), shown(Now)})
        Assert.Equal(New Size(376, 376), f.ClockI.Image.Size)

        f.OpHour.Checked = True
        tick()
        ' In hour mode each tick moves the display on one hour, with minutes and seconds at zero.
        Assert.Equal("1:00:00", f.DispBTN.Text)
        ' The minute hand (minute.bmp) points from the middle of the face up to 12.
        Assert.Equal(Color.Black.ToArgb(), CType(f.ClockI.Image, Bitmap).GetPixel(188, 100).ToArgb())
        tick()
        Assert.Equal("2:00:00", f.DispBTN.Text)

        f.OpMin.Checked = True
        Dim texts As New List(Of String)
        For i = 1 To 86
            tick()
            texts.Add(f.DispBTN.Text)
        Next
        ' Minute mode adds five minutes a tick, so 12 ticks make an hour, and minutes under ten
        ' are unpadded. Index 10 is 6:55, so 72 ticks (six hours) later index 82 is 12:55.
        Assert.Equal({"6:5:00", "6:55:00", "7:00:00", "7:5:00"}, {texts(0), texts(10), texts(11), texts(12)})
        ' After 12:55 the hour comes round to 1.
        Assert.Equal({"12:55:00", "1:00:00", "1:5:00"}, texts.Skip(82).Take(3))
        f.Close()
    End Sub

    <Fact>
    Public Sub CalendarShowsAndSaysAClickedDate()
        Dim f = Ui.Open(Of Evtelor.Calendar)()
        ' The text uses the pattern "dddd,MMMM d,yyyy", with no space after the commas.
        Assert.Equal(Format(Today, "dddd,MMMM d,yyyy"), f.TextBox1.Text)
        ' SetDate raises the calendar's date event as a click would, and the handler both shows
        ' and speaks the date.
        Dim said = Ui.Output(Sub() f.MonthCalendar1.SetDate(New Date(2024, 3, 1)))
        Assert.Equal("Friday,March 1,2024", f.TextBox1.Text)
        Assert.Contains("speaks: Friday,March 1,2024", said)
        f.Close()
    End Sub

    <Fact>
    Public Sub WorldClockShowsAChosenCitysNameAndTime()
        Dim f = Ui.Open(Of Evtelor.WorldClock)()
        ' Each time is an offset from Indian time, UTC+5:30.
        Dim shows = Sub(zone As RadioButton, hours As Double, caption As String)
                        ' The label's time is parsed back. The lower bound is a second early to
                        ' allow for the seconds the label drops, and the upper bound is taken
                        ' after the tick.
                        zone.Checked = True
                        Dim before = Now.AddHours(hours).AddSeconds(-1)
                        Ui.Raise(f, "Timer1_Tick")
                        Assert.Equal(caption, f.Label2.Text)
                        Assert.InRange(Date.Parse(f.Label1.Text), before, Now.AddHours(hours))
                    End Sub
        ' From UTC+5:30 these give Tokyo +3.5 = UTC+9, G.M.T -5.5 = UTC+0 and Vancouver -13.5 =
        ' UTC-8.
        shows(f.RadioButton10, 3.5, "TOKYO TIME")
        ' Standard time, then daylight saving, which is an hour later.
        shows(f.RadioButton2, -5.5, "G.M.T")
        shows(f.RadioButton4, -13.5, "VANCOUVER TIME")
        ' With DayLight on, New York's -9.5 gives UTC-4 and Switzerland's -3.5 gives UTC+2.
        f.DayLight.Checked = True
        shows(f.RadioButton3, -9.5, "NEW YORK TIME")
        shows(f.RadioButton7, -3.5, "SWITZERLAND TIME")
        f.Close()
    End Sub

    <Fact>
    Public Sub CalcAgeGivesYearsAndMonthsAndRefusesAFutureDate()
        Dim f = Ui.Open(Of Evtelor.CalcAge)()
        ' Puts day, month and year into the three up-downs, raises the button handler and returns
        ' what TextBox2 shows.
        Dim age = Function(born As Date) As String
                      f.dd.Value = born.Day
                      f.mm.Value = born.Month
                      f.yy.Value = born.Year
                      Ui.Raise(f, "BtnAge_Click")
                      Return f.TextBox2.Text
                  End Function
        ' The 24th birthday is tomorrow.
        Assert.Equal(" 23 Year(s)  11 Month(s)", age(Today.AddYears(-24).AddDays(1)))
        ' 62 months splits as 5 years and 2 months.
        Assert.Equal(" 5 Year(s)  2 Month(s)", age(Today.AddMonths(-62)))
        ' A birth date of tomorrow is refused with a message box, which Messages closes and
        ' returns.
        Assert.Equal({"Invalid or future date"}, Ui.Messages(Sub() age(Today.AddDays(1))))
        f.Close()
    End Sub

    <Fact>
    Public Sub MemorySkillKeepsAMatchedPairAndHidesAMismatch()
        Dim f = Ui.Open(Of Evtelor.MemorySkill)()
        ' Picname holds the picture name behind each tile, and equal names form a pair.
        Dim names = CType(Ui.Field(f, "Picname"), String())
        ' Tile i is the box named Pic with i+1 padded to two digits, so tile 7 is Pic08.
        Dim box = Function(i As Integer) CType(Find(f, "Pic" & (i + 1).ToString("00")), PictureBox)
        ' Pic08 is tile 7: its own box turns over, and its twin makes a pair that stays shown.
        Dim twin = Array.FindIndex(names, 8, Function(n) n = names(7))
        If twin < 0 Then twin = Array.IndexOf(names, names(7))
        Click(box(7))
        Assert.NotNull(box(7).BackgroundImage)
        ' Exactly one of the 32 tiles shows its face after one click.
        Assert.Equal(1, Enumerable.Range(0, 32).Count(Function(i) box(i).BackgroundImage IsNot Nothing))
        Dim said = Ui.Output(Sub() Click(box(twin)))
        Assert.Contains("speaks: Bravo", said)
        Assert.True(box(7).BackgroundImage IsNot Nothing AndAlso box(twin).BackgroundImage IsNot Nothing)
        ' A found pair is disabled so it cannot be clicked again.
        Assert.False(box(7).Enabled Or box(twin).Enabled)

        ' a is the first tile whose picture differs from tile 7's, and b is the first tile outside
        ' the pair whose picture differs from a's, so the two clicks are a sure mismatch.
        Dim a = Enumerable.Range(0, 32).First(Function(i) names(i) <> names(7))
        Dim b = Enumerable.Range(0, 32).First(Function(i) names(i) <> names(a) AndAlso i <> 7 AndAlso i <> twin)
        Click(box(a))
        said = Ui.Output(Sub() Click(box(b)))
        Assert.Contains("speaks: Try again", said)
        Assert.True(box(a).BackgroundImage Is Nothing AndAlso box(b).BackgroundImage Is Nothing)
        ' A mismatch turns both tiles back over and makes them clickable again, while the earlier
        ' pair stays shown.
        Assert.True(box(a).Enabled And box(b).Enabled)
        Assert.NotNull(box(7).BackgroundImage)

        ' Over a few games every picture is drawn, and a Thumbs.db among them never is.
        Dim pictures = CType(Ui.Field(f, "fnames"), String())
        Dim member = Function(name As String) GetType(Evtelor.MemorySkill).GetMember(name, BindingFlags.NonPublic Or BindingFlags.Instance)(0)
        ' Thumbs.db is appended to the picture list and FileNumbers is raised by one so
        ' FillPictures may pick it. Across six fills the drawn names must then equal exactly the
        ' real pictures.
        CType(member("fnames"), FieldInfo).SetValue(f, pictures.Concat({"Thumbs.db"}).ToArray())
        CType(member("FileNumbers"), FieldInfo).SetValue(f, pictures.Length + 1)
        Dim drawn As New HashSet(Of String)
        For game = 1 To 6
            CType(member("FillPictures"), MethodInfo).Invoke(f, Nothing)
            ' Only the first 32 names are tiles on the board.
            drawn.UnionWith(CType(Ui.Field(f, "Picname"), String()).Take(32))
        Next
        Assert.Equal(pictures.OrderBy(Function(p) p), drawn.OrderBy(Function(p) p))
        f.Close()
    End Sub

    <Fact>
    Public Sub SnakeMovesWithTheArrowKeysAndScoresOnTheBall()
        Dim f = Ui.Open(Of Evtelor.SnakeGame)()
        ' With the timer off, each Timer_Tick below is one step.
        f.Timer.Enabled = False
        ' Segment is an array of positions, and Fram is the index of the head within it.
        Dim head = Function() Pos(CType(Ui.Field(f, "Segment"), Array).GetValue(CInt(Ui.Field(f, "Fram"))))
        Dim press = Sub(k As Keys) Ui.Raise(f, "Form1_KeyDown", New KeyEventArgs(k))
        Dim ball = Pos(Ui.Field(f, "GamePoint"))
        Assert.Equal(New Point(192, 156), head())
        press(Keys.Up)
        Ui.Raise(f, "Timer_Tick")
        ' One step up takes the head from Y 156 to Y 144, so a step is 12 pixels.
        Assert.Equal(New Point(192, 144), head())
        ' Down is on the same axis: refused, the snake goes on up.
        press(Keys.Down)
        Ui.Raise(f, "Timer_Tick")
        Assert.Equal(New Point(192, 132), head())
        ' Up (round the edge) to the ball's row, then left along it to the ball.
        For i = 1 To 27
            ' The row is checked before each step, so a ball already on the head's row takes no
            ' step at all.
            If head().Y = ball.Y Then Exit For
            Ui.Raise(f, "Timer_Tick")
        Next
        press(Keys.Left)
        For i = 1 To 33
            ' Stops as soon as Score changes, so the head stays on the ball for the assertions
            ' below.
            If CShort(Ui.Field(f, "Score")) > 0 Then Exit For
            Ui.Raise(f, "Timer_Tick")
        Next
        Assert.Equal(ball, head())
        Assert.Equal(1S, CShort(Ui.Field(f, "Score")))
        Assert.Equal(3S, CShort(Ui.Field(f, "Length")))
        f.Close()
    End Sub

    <Fact>
    Public Sub TictactoeAnnouncesAWinAndATie()
        Dim f = Ui.Open(Of Evtelor.tictactoe)()
        ' The cells are pic1 to pic9, row by row, each clicked with the enabled check in Click.
        Dim play = Sub(cells As Integer())
                       For Each c In cells
                           Click(Find(f, "pic" & c))
                       Next
                   End Sub
        ' A player tells X from O by the look of the cell.
        Assert.NotEqual(CType(f.x.Image, Bitmap).GetPixel(0, 0), CType(f.o.Image, Bitmap).GetPixel(0, 0))
        ' Who starts is read from the label rather than assumed.
        Dim first = f.Wplayer.Text
        Dim second = If(first = "Player X", "Player O", "Player X")
        play({1})
        Assert.Equal(second, f.Wplayer.Text)
        ' The first player takes 1, 2 and 3, the top row, while the second takes 4 and 5.
        play({4, 2, 5, 3})
        Assert.Equal(first & " WINS!", f.Wplayer.Text)
        ' After a win the board is disabled, so cell 9, never played, cannot be clicked.
        Assert.False(f.pic9.Enabled)

        ' Start_Click clears the board for a new game.
        Ui.Raise(f, "Start_Click")
        ' 1 2 3 / 4 5 6 / 7 8 9 played first, second, first, ... : no line for either.
        play({1, 2, 3, 5, 4, 6, 8, 7, 9})
        ' The first player ends with 1, 3, 4, 8, 9 and the second with 2, 5, 6, 7, and neither set
        ' holds a row, a column or a diagonal.
        Assert.Equal("TIE!", f.Wplayer.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HardwareInfoShowsTheProcessorsProperties()
        Dim f = Ui.Open(Of Evtelor.HardwareInfo)()
        ' The tree's root is the computer, named after the machine.
        Dim computer = f.trvDevices.Nodes(0)
        Assert.Equal(Environment.MachineName, computer.Text)
        Dim processors = computer.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Processor")
        ' Selecting a device node fills the list with its properties: the name in the item and the
        ' value in its second column.
        f.trvDevices.SelectedNode = processors.Nodes(0)
        Dim props = f.lsvProperties.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
        Assert.Equal(processors.Nodes(0).Text, props("Caption"))
        Assert.Equal(Environment.ProcessorCount.ToString(), props("NumberOfLogicalProcessors"))
        ' A category is no device: the list stays as it was.
        f.trvDevices.SelectedNode = processors
        Assert.Equal(props.Count, f.lsvProperties.Items.Count)
        f.Close()
    End Sub
End Class

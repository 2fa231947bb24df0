Imports System.Diagnostics

''' <summary>
''' Each test opens one form, fills its controls, raises its handlers by name through Ui.Raise, and
''' checks the resulting texts, the speech lines from Ui.Output and the boxes returned by
''' Ui.Messages.
''' </summary>
Public Class NewFormsTests
    <Fact>
    Public Sub RomanNumConvertsBothWaysAndRefusesWrongInput()
        Dim f = Ui.Open(Of Evtelor.RomanNum)()
        f.TextBoxNum.Text = "1994"
        ' 1994 gives M (1000) + CM (900) + XC (90) + IV (4) = MCMXCIV, and the result is also
        ' spoken.
        Dim said = Ui.Output(Sub() Ui.Raise(f, "BtnToRoman_Click"))
        Assert.Equal("MCMXCIV", f.TextBoxRoman.Text)
        Assert.Contains("speaks: 1994 is MCMXCIV", said)
        ' Lower-case input is accepted: xiv reads as 14.
        f.TextBoxRoman.Text = "xiv"
        Ui.Raise(f, "BtnToNumber_Click")
        Assert.Equal("14", f.TextBoxNum.Text)
        ' 0 is below the range, and IIII is refused as a Roman number, as is the text 0; each
        ' failure shows its own message, in this order.
        f.TextBoxNum.Text = "0"
        f.TextBoxRoman.Text = "IIII"
        Dim shown = Ui.Messages(Sub()
                                    Ui.Raise(f, "BtnToRoman_Click")
                                    Ui.Raise(f, "BtnToNumber_Click")
                                    f.TextBoxRoman.Text = "0"
                                    Ui.Raise(f, "BtnToNumber_Click")
                                End Sub)
        Assert.Equal({"Enter a number from 1 to 3999", "Enter a Roman number such as XIV", "Enter a Roman number such as XIV"}, shown)
        ' The failed conversions leave the number box as it was.
        Assert.Equal("0", f.TextBoxNum.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LengthConversionUsesTheCalculatorsFactors()
        Dim f = Ui.Open(Of Evtelor.LengthConversion)()
        f.TextBoxFrom.Text = "10"
        Ui.Raise(f, "BtnConvert_Click")
        ' With the starting selection, 10 gives 10 × 1.609344, the mile-to-kilometre factor,
        ' checked to 9 places.
        Assert.Equal(16.09344, CDbl(f.TextBoxTo.Text), 9)
        f.ComboBox1.SelectedIndex = 3
        Ui.Raise(f, "BtnConvert_Click")
        ' Index 3 gives 10 / 2.54, the centimetre-inch factor, checked to 6 places.
        Assert.Equal(3.937008, CDbl(f.TextBoxTo.Text), 6)
        f.TextBoxFrom.Text = "ten"
        ' Text that is not a number brings one message and clears the result box.
        Assert.Equal({"Enter a length"}, Ui.Messages(Sub() Ui.Raise(f, "BtnConvert_Click")))
        Assert.Equal("", f.TextBoxTo.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TempConConvertsCelsiusAndFahrenheit()
        Dim f = Ui.Open(Of Evtelor.TempCon)()
        f.TextBoxCelsius.Text = "100"
        Ui.Raise(f, "BtnToFahrenheit_Click")
        ' 100 × 9 / 5 + 32 = 212.
        Assert.Equal("212", f.TextBoxFahrenheit.Text)
        f.TextBoxFahrenheit.Text = "-40"
        Ui.Raise(f, "BtnToCelsius_Click")
        ' -40 is where both scales meet, so the reverse conversion returns it unchanged.
        Assert.Equal("-40", f.TextBoxCelsius.Text)
        f.TextBoxCelsius.Text = ""
        ' An empty Celsius box brings a message and leaves the Fahrenheit box untouched.
        Assert.Equal({"Enter the temperature in Celsius"}, Ui.Messages(Sub() Ui.Raise(f, "BtnToFahrenheit_Click")))
        Assert.Equal("-40", f.TextBoxFahrenheit.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub VendingMachineGivesTheItemAndChangeOrSaysTheMoneyIsShort()
        Dim f = Ui.Open(Of Evtelor.VendingMachine)()
        ' Buying with nothing selected answers only in the result label.
        Ui.Raise(f, "BtnBuy_Click")
        Assert.Equal("Pick an item first", f.LabelResult.Text)
        f.ListBoxItems.SelectedIndex = 2
        Assert.Equal("Juice - 12", f.ListBoxItems.SelectedItem)
        f.BtnCoin10.PerformClick()
        Dim said = Ui.Output(Sub() Ui.Raise(f, "BtnBuy_Click"))
        ' 10 put in against a price of 12 is short by 2.
        Assert.Contains("speaks: Money is short, put in 2 more", said)
        f.BtnCoin5.PerformClick()
        ' The refused purchase kept the 10, so the 5 coin brings the total to 15.
        Assert.Equal("Money put in: 15", f.LabelMoney.Text)
        Ui.Raise(f, "BtnBuy_Click")
        ' 15 - 12 gives change of 3, and the money put in goes back to 0.
        Assert.Equal("Here is your Juice, your change is 3", f.LabelResult.Text)
        Assert.Equal("Money put in: 0", f.LabelMoney.Text)
        f.ListBoxItems.SelectedIndex = 0
        f.BtnCoin2.PerformClick() : f.BtnCoin2.PerformClick() : f.BtnCoin1.PerformClick()
        Ui.Raise(f, "BtnBuy_Click")
        ' Coins 2 + 2 + 1 give change of 0, so they match Chocolate's price exactly.
        Assert.Equal("Here is your Chocolate, your change is 0", f.LabelResult.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnimalMatchPraisesTheRightNameAndCorrectsAWrongOne()
        Dim f = Ui.Open(Of Evtelor.AnimalMatch)()
        Dim buttons = {f.Button1, f.Button2, f.Button3}
        For Each answerRight In {True, False}
            ' AnimalName is the form's private field for the current answer; its picture is
            ' expected as a .jpg of that name under Sounds/Animals.
            Dim animal = CStr(Ui.Field(f, "AnimalName"))
            Assert.True(File.Exists(Path.Combine(Ui.StartupPath, "Sounds", "Animals", animal & ".jpg")))
            Assert.NotNull(f.PictureBox1.Image)
            Assert.Equal(3, buttons.Select(Function(b) b.Text).Distinct().Count())
            ' Picks the matching button when answerRight is True and a non-matching one when it is
            ' False.
            Dim chosen = buttons.First(Function(b) (b.Text = animal) = answerRight)
            Dim said = Ui.Output(Sub() chosen.PerformClick())
            Assert.Contains(If(answerRight, "speaks: Very good, it is a ", "speaks: Wrong answer, it is a ") & animal, said)
            ' Whatever animal is current after the click is still offered by one of the three
            ' buttons.
            Assert.Contains(buttons, Function(b) b.Text = CStr(Ui.Field(f, "AnimalName")))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub EmptyRecycleBinEmptiesTheTrashOnly()
        ' LocalApplicationData/Trash, with files and info subfolders, follows the freedesktop
        ' trash layout.
        Dim trash = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Trash")
        ' A folder outside the trash that must survive emptying.
        Dim outside = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(Path.Combine(outside, "keep.txt"), "kept")
        Directory.CreateDirectory(Path.Combine(trash, "files", "folder"))
        Directory.CreateDirectory(Path.Combine(trash, "info"))
        File.WriteAllText(Path.Combine(trash, "files", "folder", "a.txt"), "a")
        File.WriteAllText(Path.Combine(trash, "info", "folder.trashinfo"), "[Trash Info]")
        ' A symbolic link in the trash points at the outside folder, and emptying must remove the
        ' link without following it to keep.txt.
        Process.Start("ln", "-s " & outside & " " & Path.Combine(trash, "files", "link")).WaitForExit()
        Dim f = Ui.Open(Of Evtelor.EmptyRecycleBin)()
        ' Two items are counted, the folder and the link under files; the info entry is not
        ' counted.
        Assert.Equal("Items in the Recycle Bin: 2. Do you want to empty it?", f.Label1.Text)
        Assert.Equal({"The Recycle Bin is now empty"}, Ui.Messages(Sub() Ui.Raise(f, "BtnYes_Click")))
        ' After emptying, the trash folder remains but holds nothing, not even the files and info
        ' subfolders.
        Assert.Empty(Directory.GetFileSystemEntries(trash))
        Assert.True(File.Exists(Path.Combine(outside, "keep.txt")))
        ' Opening the form again over the empty trash shows the empty text and disables Yes.
        f = Ui.Open(Of Evtelor.EmptyRecycleBin)()
        Assert.Equal("The Recycle Bin is empty", f.Label1.Text)
        Assert.False(f.BtnYes.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub DrawCalendarMarksTodayAndTurnsTheMonths()
        Dim f = Ui.Open(Of Evtelor.Draw_Calendar)()
        Dim first As New Date(Today.Year, Today.Month, 1)
        ' The cell index counts from the Sunday of the first row, and DayOfWeek of the 1st gives
        ' the blank cells before it: for a month that starts on Wednesday (3), day 10 lands in
        ' cell 12.
        Dim cell = Today.Day - 1 + first.DayOfWeek
        Dim marked = Function() As Color
                         Dim shot As New Bitmap(f.PictureBox1.Width, f.PictureBox1.Height)
                         f.PictureBox1.DrawToBitmap(shot, New Rectangle(0, 0, shot.Width, shot.Height))
                         ' Cells are 48 by 32 px, seven to a row, and the first 32 px row is
                         ' skipped; cell 12 is sampled at (5·48 + 44, 2·32 + 28) = (284, 92), near
                         ' its lower right corner.
                         Return shot.GetPixel((cell Mod 7) * 48 + 44, (cell \ 7 + 1) * 32 + 28)
                     End Function
        Assert.Equal(first.ToString("MMMM yyyy"), f.LabelMonth.Text)
        ' Today's cell is filled yellow.
        Assert.Equal(Color.Yellow.ToArgb(), marked().ToArgb())
        For i = 1 To 12
            Ui.Raise(f, "BtnNext_Click")
        Next
        Assert.Equal(first.AddYears(1).ToString("MMMM yyyy"), f.LabelMonth.Text)
        ' Twelve steps forward reach the same month a year later, where that cell is white because
        ' today is not in that month.
        Assert.Equal(Color.White.ToArgb(), marked().ToArgb())
        For i = 1 To 13
            Ui.Raise(f, "BtnPrevious_Click")
        Next
        ' Thirteen steps back from there end one month before the starting month.
        Assert.Equal(first.AddMonths(-1).ToString("MMMM yyyy"), f.LabelMonth.Text)
        f.Close()
    End Sub
End Class

' Runs a word-learning screen with fifteen picture slots, filled from image files in a Pictures
' folder whose names begin with the selected letter. Each slot's word is spoken by an agent when
' the picture is clicked. Load reads the agent and cursor settings through Init, greets the user,
' wires the picture clicks and sets the slot order and grid positions, then fills the slots for
' the letter A. Each letter button swaps fnames for a new file listing and calls FillPictures,
' which fills the slots and Picname together so that Pic_Click can find each name by picture
' number. The menu and toolbar handlers change the agent, cursor, music and agent position, and
' share TempMSagent and the menu text that records play state.
Imports System.IO
Public Class LearnWords
    '****************Variables*******************
    Dim fnames() As String
    ''' <summary>
    ''' Count of entries in fnames, set at the start of each FillPictures call.
    ''' </summary>
    Dim FileNumbers As Integer
    ''' <summary>
    ''' Offset added to the loop index when reading fnames; FillPictures always resets it to 0, so
    ''' fnames(FileIdx + I) is fnames(I).
    ''' </summary>
    Dim FileIdx As Integer
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Spoken word for each picture: index 0 belongs to Pic01 through index 14 for Pic15. Index 15
    ''' exists but is never written.
    ''' </summary>
    Dim Picname(15) As String
    ''' <summary>
    ''' Folder searched by every letter button; it is set once in Load, so those handlers depend on
    ''' Load having run.
    ''' </summary>
    Dim CurrentPath As String
    ''' <summary>
    ''' Name of the agent that is loaded now. It is read from the settings file and replaced by the
    ''' agent dialogs, and it is passed to UnloadAgent so that the right agent is released.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' File name of the last cursor picked in a cursor dialog, relative to the MyCursors folder.
    ''' </summary>
    Dim TempCursor As String
    ''' <summary>
    ''' Everything runs on the UI thread, so the Sleep calls here delay the form's first paint and
    ''' any input until the greeting pauses end.
    ''' </summary>
    Private Sub LearnWords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim PictureLoadX As Integer
        Dim PictureLoadY As Integer
        Dim TempX As Integer = 0
        Dim TempY As Integer = 0
        Dim I As Integer
        '*******************Display Pictures Box Educator Animation***********************
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it fills TempMSagent. If the settings file is
        ' empty, the name falls back to a default.
        Init()
        ' The agent is loaded before the first playAgent or speakAgent call, and every later agent
        ' call uses this instance.
        Call CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn words together")
        ' Thread.Sleep blocks the UI thread for one second between the two spoken lines; clicks
        ' queue until it ends.
        System.Threading.Thread.Sleep(1000)
        CtlAgent.speakAgent("Click on alphabets and pictures")
        System.Threading.Thread.Sleep(3000)
        ' All fifteen pictures share one handler, which tells them apart by comparing sender with
        ' each control.
        AddHandler Pic01.Click, AddressOf Pic_Click
        AddHandler Pic02.Click, AddressOf Pic_Click
        AddHandler Pic03.Click, AddressOf Pic_Click
        AddHandler Pic04.Click, AddressOf Pic_Click
        AddHandler Pic05.Click, AddressOf Pic_Click
        AddHandler Pic06.Click, AddressOf Pic_Click
        AddHandler Pic07.Click, AddressOf Pic_Click
        AddHandler Pic08.Click, AddressOf Pic_Click
        AddHandler Pic09.Click, AddressOf Pic_Click
        AddHandler Pic10.Click, AddressOf Pic_Click
        AddHandler Pic11.Click, AddressOf Pic_Click
        AddHandler Pic12.Click, AddressOf Pic_Click
        AddHandler Pic13.Click, AddressOf Pic_Click
        AddHandler Pic14.Click, AddressOf Pic_Click
        AddHandler Pic15.Click, AddressOf Pic_Click
        ' Pictures are placed by their index in PicBox.Controls, both in the loop below and in
        ' FillPictures. These Add calls fix that index order, so changing them changes which slot
        ' each picture takes. Mono leaves a re-added control in place, so the pictures are taken
        ' out first and each Add puts one at the end.
        PicBox.Controls.Clear() : PicBox.Controls.Add(LetterBTN)
        PicBox.Controls.Add(Pic01)
        PicBox.Controls.Add(Pic02)
        PicBox.Controls.Add(Pic03)
        PicBox.Controls.Add(Pic04)
        PicBox.Controls.Add(Pic05)
        PicBox.Controls.Add(Pic06)
        PicBox.Controls.Add(Pic07)
        PicBox.Controls.Add(Pic08)
        PicBox.Controls.Add(Pic09)
        PicBox.Controls.Add(Pic10)
        PicBox.Controls.Add(Pic11)
        PicBox.Controls.Add(Pic12)
        PicBox.Controls.Add(Pic13)
        PicBox.Controls.Add(Pic14)
        PicBox.Controls.Add(Pic15)
        ' BringToFront moves each placed picture to index 0, so Item(I) always reaches the next
        ' picture that is not yet placed. After the loop, Pic15 through Pic01 hold indexes 0 to 14
        ' and LetterBTN holds 15, which is the order FillPictures expects.
        For I = 1 To 15
            ' The pictures form a grid of five columns and three rows, 90 pixels apart across and
            ' 80 down. For example, I = 7 uses TempX 1 and TempY 1, which gives X = base + 95 and
            ' Y = base + 130.
            PictureLoadX = MainBox.Location.X + PicBox.Location.X + 5 + ((TempX) * 90)
            PictureLoadY = MainBox.Location.Y + PicBox.Location.Y + 50 + ((TempY) * 80)
            TempX = TempX + 1
            If TempX = 5 Then
                TempX = 0
                TempY = TempY + 1
            End If
            ' The position is relative to PicBox but adds the offsets of MainBox and PicBox as
            ' well, so those container positions shift the whole grid.
            PicBox.Controls.Item(I).Location = New Point(PictureLoadX, PictureLoadY)
            PicBox.Controls.Item(I).BringToFront()
        Next
        ' The first listing uses "a*.*" to match LetterBTN, whose designer text is "A".
        ' Path.Combine gives a path that Mono's GDI+ (Image.FromFile) can open.
        CurrentPath = Path.Combine(Application.StartupPath, "Pictures")
        fnames = System.IO.Directory.GetFiles(CurrentPath, "a*.*")
        FillPictures()
    End Sub
    ''' <summary>
    ''' Exactly one branch matches a given picture. It speaks the word, shows it, and copies that
    ''' picture's 75 by 75 bitmap into DisplayPic. A sender that is none of the fifteen pictures
    ''' leaves the display unchanged apart from the upper-casing.
    ''' </summary>
    Private Sub Pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender Is Pic01 Then
            CtlAgent.speakAgent(Picname(0))
            DisplayBTN.Text = Picname(0)
            DisplayPic.Image = Pic01.BackgroundImage
        End If
        If sender Is Pic02 Then
            CtlAgent.speakAgent(Picname(1))
            DisplayBTN.Text = Picname(1)
            DisplayPic.Image = Pic02.BackgroundImage
        End If
        If sender Is Pic03 Then
            CtlAgent.speakAgent(Picname(2))
            DisplayBTN.Text = Picname(2)
            DisplayPic.Image = Pic03.BackgroundImage
        End If
        If sender Is Pic04 Then
            CtlAgent.speakAgent(Picname(3))
            DisplayBTN.Text = Picname(3)
            DisplayPic.Image = Pic04.BackgroundImage
        End If
        If sender Is Pic05 Then
            CtlAgent.speakAgent(Picname(4))
            DisplayBTN.Text = Picname(4)
            DisplayPic.Image = Pic05.BackgroundImage
        End If
        If sender Is Pic06 Then
            CtlAgent.speakAgent(Picname(5))
            DisplayBTN.Text = Picname(5)
            DisplayPic.Image = Pic06.BackgroundImage
        End If
        If sender Is Pic07 Then
            CtlAgent.speakAgent(Picname(6))
            DisplayBTN.Text = Picname(6)
            DisplayPic.Image = Pic07.BackgroundImage
        End If
        If sender Is Pic08 Then
            CtlAgent.speakAgent(Picname(7))
            DisplayBTN.Text = Picname(7)
            DisplayPic.Image = Pic08.BackgroundImage
        End If
        If sender Is Pic09 Then
            CtlAgent.speakAgent(Picname(8))
            DisplayBTN.Text = Picname(8)
            DisplayPic.Image = Pic09.BackgroundImage
        End If
        If sender Is Pic10 Then
            CtlAgent.speakAgent(Picname(9))
            DisplayBTN.Text = Picname(9)
            DisplayPic.Image = Pic10.BackgroundImage
        End If
        If sender Is Pic11 Then
            CtlAgent.speakAgent(Picname(10))
            DisplayBTN.Text = Picname(10)
            DisplayPic.Image = Pic11.BackgroundImage
        End If
        If sender Is Pic12 Then
            CtlAgent.speakAgent(Picname(11))
            DisplayBTN.Text = Picname(11)
            DisplayPic.Image = Pic12.BackgroundImage
        End If
        If sender Is Pic13 Then
            CtlAgent.speakAgent(Picname(12))
            DisplayBTN.Text = Picname(12)
            DisplayPic.Image = Pic13.BackgroundImage
        End If
        If sender Is Pic14 Then
            CtlAgent.speakAgent(Picname(13))
            DisplayBTN.Text = Picname(13)
            DisplayPic.Image = Pic14.BackgroundImage
        End If
        If sender Is Pic15 Then
            CtlAgent.speakAgent(Picname(14))
            DisplayBTN.Text = Picname(14)
            DisplayPic.Image = Pic15.BackgroundImage
        End If
        ' The displayed word is upper-cased, but the agent speaks Picname exactly as it was taken
        ' from the file name.
        DisplayBTN.Text = UCase(DisplayBTN.Text)
        System.Threading.Thread.Sleep(200)
    End Sub
    ''' <summary>
    ''' Rebuilds all fifteen slots from fnames. Slot indexes count down from 14, so Pic01 fills
    ''' first. CtlIdx moves on only after a successful load, so a bad file does not use up a slot.
    ''' The final loop hides every slot from the current CtlIdx down to 0, which means all slots
    ''' when no file loads.
    ''' </summary>
    Private Sub FillPictures()
        Dim I As Integer, CtlIdx As Integer
        Dim J As Integer
        Dim Pos As Integer
        ' The large display and its caption are cleared, so a picture from the previous letter
        ' never stays shown.
        DisplayPic.Image = Nothing
        DisplayBTN.Text = Nothing
        ' An empty listing gives 0. The fill loop is then skipped and CtlIdx stays at 14, so the
        ' final loop hides all fifteen slots.
        FileNumbers = fnames.Length
        ' CtlIdx 14 is Pic01 because of the order set in Load; it counts down to 0, which is
        ' Pic15.
        CtlIdx = 14
        If FileNumbers > 0 Then
            FileIdx = 0
            For I = 0 To FileNumbers - 1
                ' Fifteen slots hold the first fifteen pictures; the rest are not shown.
                If CtlIdx < 0 Then Exit For
                ' A slot is made visible before its load is tried. If the load fails, CtlIdx does
                ' not move, so the final loop hides that slot again unless a later file fills it.
                PicBox.Controls(CtlIdx).Visible = True
                Try
                    ' Each image is scaled to 75 by 75 pixels whatever its size, and
                    ' Image.FromFile throws for files that are not images, which sends control to
                    ' the catch.
                    PicBox.Controls(CtlIdx).BackgroundImage = New Bitmap(Image.FromFile(fnames(FileIdx + I)), 75, 75)
                    ' The name goes with the slot just filled: slot 14 is Pic01, which speaks
                    ' Picname(0), even when a file before it failed to load.
                    J = 14 - CtlIdx
                    CtlIdx = CtlIdx - 1
                    Picname(J) = fnames(I)
                    ' The spoken word is the file name without its folder and without its last
                    ' four characters. For example, "Pictures\apple.jpg" gives "apple". This works
                    ' for three-letter extensions. On Linux the folder ends at "/".
                    Pos = Picname(J).LastIndexOfAny("\/".ToCharArray())
                    Picname(J) = Picname(J).Substring(Pos + 1)
                    Picname(J) = Picname(J).Substring(0, Picname(J).Length - 4)
                Catch ex As Exception
                    MessageBox.Show("Invalid Picture format " & fnames(FileIdx + I))
                End Try
            Next
        End If
        ' Hides the unfilled slots. With 6 pictures loaded, CtlIdx ends at 8 and slots 8 to 0
        ' (Pic07 to Pic15) are hidden. With fifteen or more, CtlIdx is -1 and the loop does not
        ' run.
        For J = CtlIdx To 0 Step -1
            PicBox.Controls(J).Visible = False
        Next
    End Sub
    ''' <summary>
    ''' Each letter handler follows the same order: speak, pause, list the files, set the letter
    ''' caption, then refill. LetterBTN.Text must be set before any later mAddPics call, because
    ''' that handler rebuilds its search pattern from it.
    ''' </summary>
    Private Sub BTN01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN01.Click
        CtlAgent.speakAgent("Selected words starting with A")
        System.Threading.Thread.Sleep(2000)
        ' The pattern matches any file whose name starts with the letter, whatever its extension,
        ' and FillPictures shows the first fifteen in the order GetFiles returns them.
        fnames = System.IO.Directory.GetFiles(CurrentPath, "a*.*")
        LetterBTN.Text = "A"
        FillPictures()
    End Sub
    Private Sub BTN02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN02.Click
        CtlAgent.speakAgent("Selected words starting with B")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "b*.*")
        LetterBTN.Text = "B"
        FillPictures()
    End Sub

    Private Sub BTN03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN03.Click
        CtlAgent.speakAgent("Selected words starting with C")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "c*.*")
        LetterBTN.Text = "C"
        FillPictures()
    End Sub

    Private Sub BTN04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN04.Click
        CtlAgent.speakAgent("Selected words starting with D")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "d*.*")
        LetterBTN.Text = "D"
        FillPictures()
    End Sub

    Private Sub BTN05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN05.Click
        CtlAgent.speakAgent("Selected words starting with E")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "e*.*")
        LetterBTN.Text = "E"
        FillPictures()
    End Sub

    Private Sub BTN06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN06.Click
        CtlAgent.speakAgent("Selected words starting with F")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "f*.*")
        LetterBTN.Text = "F"
        FillPictures()
    End Sub

    Private Sub BTN07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN07.Click
        CtlAgent.speakAgent("Selected words starting with G")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "g*.*")
        LetterBTN.Text = "G"
        FillPictures()
    End Sub

    Private Sub BTN08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN08.Click
        CtlAgent.speakAgent("Selected words starting with H")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "h*.*")
        LetterBTN.Text = "H"
        FillPictures()
    End Sub

    Private Sub BTN09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN09.Click
        CtlAgent.speakAgent("Selected words starting with I")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "i*.*")
        LetterBTN.Text = "I"
        FillPictures()
    End Sub

    Private Sub BTN10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN10.Click
        CtlAgent.speakAgent("Selected words starting with J")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "j*.*")
        LetterBTN.Text = "J"
        FillPictures()
    End Sub

    Private Sub BTN11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN11.Click
        CtlAgent.speakAgent("Selected words starting with K")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "k*.*")
        LetterBTN.Text = "K"
        FillPictures()
    End Sub

    Private Sub BTN12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN12.Click
        CtlAgent.speakAgent("Selected words starting with L")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "l*.*")
        LetterBTN.Text = "L"
        FillPictures()
    End Sub

    Private Sub BTN13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN13.Click
        CtlAgent.speakAgent("Selected words starting with M")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "m*.*")
        LetterBTN.Text = "M"
        FillPictures()
    End Sub

    Private Sub BTN14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN14.Click
        CtlAgent.speakAgent("Selected words starting with N")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "n*.*")
        LetterBTN.Text = "N"
        FillPictures()
    End Sub

    Private Sub BTN15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN15.Click
        CtlAgent.speakAgent("Selected words starting with O")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "o*.*")
        LetterBTN.Text = "O"
        FillPictures()
    End Sub

    Private Sub BTN16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN16.Click
        CtlAgent.speakAgent("Selected words starting with P")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "p*.*")
        LetterBTN.Text = "P"
        FillPictures()
    End Sub

    Private Sub BTN17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN17.Click
        CtlAgent.speakAgent("Selected words starting with Q")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "q*.*")
        LetterBTN.Text = "Q"
        FillPictures()
    End Sub

    Private Sub BTN18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN18.Click
        CtlAgent.speakAgent("Selected words starting with R")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "r*.*")
        LetterBTN.Text = "R"
        FillPictures()
    End Sub

    Private Sub BTN19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN19.Click
        CtlAgent.speakAgent("Selected words starting with S")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "s*.*")
        LetterBTN.Text = "S"
        FillPictures()
    End Sub

    Private Sub BTN20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN20.Click
        CtlAgent.speakAgent("Selected words starting with T")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "t*.*")
        LetterBTN.Text = "T"
        FillPictures()
    End Sub

    Private Sub BTN21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN21.Click
        CtlAgent.speakAgent("Selected words starting with U")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "u*.*")
        LetterBTN.Text = "U"
        FillPictures()
    End Sub

    Private Sub BTN22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN22.Click
        CtlAgent.speakAgent("Selected words starting with V")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "v*.*")
        LetterBTN.Text = "V"
        FillPictures()
    End Sub

    Private Sub BTN23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN23.Click
        CtlAgent.speakAgent("Selected words starting with W")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "w*.*")
        LetterBTN.Text = "W"
        FillPictures()
    End Sub

    Private Sub BTN24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN24.Click
        CtlAgent.speakAgent("Selected words starting with X")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "x*.*")
        LetterBTN.Text = "X"
        FillPictures()
    End Sub

    Private Sub BTN25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN25.Click
        CtlAgent.speakAgent("Selected words starting with Y")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "y*.*")
        LetterBTN.Text = "Y"
        FillPictures()
    End Sub

    Private Sub BTN26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN26.Click
        CtlAgent.speakAgent("Selected words starting with Z")
        System.Threading.Thread.Sleep(2000)
        fnames = System.IO.Directory.GetFiles(CurrentPath, "z*.*")
        LetterBTN.Text = "Z"
        FillPictures()
    End Sub

    ''' <summary>
    ''' Replaces the loaded agent with the one chosen in the dialog. Cancel or an empty choice keeps
    ''' the current agent.
    ''' </summary>
    Private Sub MSpeechChars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSpeechChars.Click
        Dim DlgSpeech As New MSagents
        If DlgSpeech.ShowDialog <> DialogResult.Cancel Then
            If DlgSpeech.MSagent <> vbNullString Then
                ' The old agent is unloaded under its stored name before TempMSagent is
                ' overwritten; doing it in the other order would lose the name needed to unload
                ' it.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = DlgSpeech.MSagent
                Call CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you words")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Runs after the form has closed. The wave and goodbye are sent first, and the five-second
    ''' Sleep keeps the agent loaded until UnloadAgent runs.
    ''' </summary>
    Private Sub LearnWords_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Call CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Only a cursor made from a file is disposed. The stock default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Speaks the caption that the last letter button set, or the designer text "A" before any
    ''' button is pressed.
    ''' </summary>
    Private Sub LetterBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LetterBTN.Click
        CtlAgent.speakAgent(LetterBTN.Text)
        System.Threading.Thread.Sleep(100)
    End Sub

    ''' <summary>
    ''' Adds a picture chosen in AddPictures to the Pictures folder under the name taken from the
    ''' dialog.
    ''' </summary>
    Private Sub mAddPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddPics.Click
        ' Cancel leaves without changes. NewFileName is the source path and NewPicName is the file
        ' name the copy takes in Pictures.
        Dim DlgPictures As New AddPictures
        If DlgPictures.ShowDialog = DialogResult.Cancel Then Exit Sub
        Dim NewPictureName As String = DlgPictures.NewFileName
        Dim CFilename As String = DlgPictures.NewPicName
        Dim PictureObj As Bitmap
        Dim CopyPictures As String
        Try
            ' The load only checks that the source opens as an image; the bitmap itself is not
            ' used after this.
            PictureObj = Image.FromFile(NewPictureName)
        Catch ex As Exception
            MessageBox.Show("Invalid image file", "Add Pictures")
            Exit Sub
        End Try
        Try
            ' The copied picture appears only if CFilename begins with the letter shown now,
            ' because the refresh below lists only that letter.
            CopyPictures = Application.StartupPath & "\Pictures\" & CFilename
            ' File.Copy does not overwrite, so a name that already exists in Pictures throws and
            ' the catch below reports it.
            File.Copy(NewPictureName, CopyPictures)
        Catch ex As Exception
            MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
            Exit Sub
        End Try
        ' Rebuilds the pattern from the current letter caption in lower case, for example "B"
        ' gives "b*.*", so the new file appears if it matches.
        fnames = System.IO.Directory.GetFiles(CurrentPath, LCase(LetterBTN.Text) & "*.*")
        FillPictures()
    End Sub

    ''' <summary>
    ''' Reads the agent name and cursor name from the first line of two settings files under System
    ''' Files.
    ''' </summary>
    Private Sub Init()
        '***************Read Control Panel Settings From Files
        Dim ControlFile As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim ControlFileRd As New StreamReader(ControlFile)
        Dim CursorFile As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim CursorFileRd As New StreamReader(CursorFile)
        Try
            ControlFileRd.BaseStream.Seek(0, SeekOrigin.Begin)
            TempMSagent = ControlFileRd.ReadLine
            ControlFile.Close()
            ControlFileRd.Close()
            ' Nothing means the file was empty; a blank first line gives an empty string and is
            ' kept as it is.
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            ' This local holds the cursor name read at start-up; the field with the same name is
            ' set only by the cursor dialogs.
            Dim TempCursor As String
            CursorFileRd.BaseStream.Seek(0, SeekOrigin.Begin)
            TempCursor = CursorFileRd.ReadLine
            ' The cursor is built from MyCursors plus the stored name. Any failure, including an
            ' empty settings file, goes to the catch and keeps the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
            CursorFile.Close()
            CursorFileRd.Close()
        Catch ex As Exception
            ' The catch closes only the stream and leaves the reader, which is still open when the
            ' exception happens.
            Me.Cursor = Cursors.Default
            CursorFile.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The menu caption holds the play state: "On" opens a chosen sound file and plays it, and any
    ''' other caption stops and closes the control.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim DisSoundFiles As New GetSoundFiles
        Dim CurWavFile As String
        ' FileName must be set before the Open command, and Open must come before Play for the
        ' control to play the file.
        If mPlay.Text = "Play Music - On" Then
            If DisSoundFiles.ShowDialog <> DialogResult.Cancel Then
                CurWavFile = DisSoundFiles.NewFileName
                If CurWavFile <> vbNullString Then
                    AxMMControl1.FileName = CurWavFile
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

    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' For code 1 the caption is reset and the device closed, so the next click opens a new
        ' file instead of sending stop to a closed device.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Builds a new cursor from the chosen file in MyCursors and stores its name in TempCursor;
    ''' Cancel or an empty choice changes nothing.
    ''' </summary>
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim DlgCursor As New MyCursors
        If DlgCursor.ShowDialog <> DialogResult.Cancel Then
            TempCursor = DlgCursor.NewCursor
            If TempCursor <> vbNullString Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Passes the coordinates chosen in the dialog to MoveAgent; Cancel leaves the agent where it
    ''' is.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim DlgMoveAgent As New MoveAgent
        Dim MovedAgentLocX As Integer
        Dim MovedAgentLocY As Integer
        If DlgMoveAgent.ShowDialog <> DialogResult.Cancel Then
            MovedAgentLocX = DlgMoveAgent.TempLocX
            MovedAgentLocY = DlgMoveAgent.TempLocY
            CtlAgent.MoveAgent(MovedAgentLocX, MovedAgentLocY)
        End If
    End Sub

    ''' <summary>
    ''' The help file is looked up beside the executable in the startup folder.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same toggle as mPlay_Click. It reads and sets mPlay.Text, so the menu and this button always
    ''' share one play state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim DisSoundFiles As New GetSoundFiles
        Dim CurWavFile As String
        If mPlay.Text = "Play Music - On" Then
            If DisSoundFiles.ShowDialog <> DialogResult.Cancel Then
                CurWavFile = DisSoundFiles.NewFileName
                If CurWavFile <> vbNullString Then
                    AxMMControl1.FileName = CurWavFile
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
    ''' Same as mCursors_Click, including the pause after the dialog.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim DlgCursor As New MyCursors
        If DlgCursor.ShowDialog <> DialogResult.Cancel Then
            TempCursor = DlgCursor.NewCursor
            If TempCursor <> vbNullString Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same as MSpeechChars_Click: the old agent is unloaded before TempMSagent changes.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim DlgSpeech As New MSagents
        If DlgSpeech.ShowDialog <> DialogResult.Cancel Then
            If DlgSpeech.MSagent <> vbNullString Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = DlgSpeech.MSagent
                Call CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach you words")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Opens the same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

' Runs a 32-tile picture-matching memory game on a Windows form, with an animated agent character
' that speaks feedback, plus optional background music. Load first calls Init to read the saved
' agent and cursor names. It then lays out the 32 picture boxes in a 4 by 8 grid, lists the
' Pictures folder, fills Picname with 16 random files each placed twice, and shuffles it.
' Pic_Click shows the file at the clicked box's index, and the shared fields click_cnt, pic1, pic2
' and pic_count track the current turn and how many boxes are matched. The restart handlers
' reshuffle Picname and reset that state, while the menu and toolbar handlers change the agent,
' cursor, music and help.
Imports MCI
Imports System.IO

Public Class MemorySkill

    Dim fnames() As String 'ARRAY TO CONTAIN PICTURE FILE NAMES
    ''' <summary>
    ''' FileNumbers is the count of entries in fnames; FillPictures draws random indices below it
    ''' and only shows a warning when it is zero.
    ''' </summary>
    Dim FileNumbers, FileIdx As Integer
    Dim CurrentPath As String
    ''' <summary>
    ''' Holds the file path shown by each box; Pic_Click reads index n for the box at
    ''' PicBox.Controls(n), and only indices 0 to 31 are filled.
    ''' </summary>
    Dim Picname(32) As String
    ''' <summary>
    ''' Clicks in the current turn: 1 after the first pick and 2 when a pair is checked, then back
    ''' to 0, or to 1 if the same box was clicked twice.
    ''' </summary>
    Dim click_cnt As Integer
    ''' <summary>
    ''' Number of boxes matched so far, raised by 2 per pair; 32 means every box is matched.
    ''' </summary>
    Dim pic_count As Integer
    ''' <summary>
    ''' Controls indices of the first and second pick of a turn.
    ''' </summary>
    Dim pic1, pic2 As Integer
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent names the loaded agent, so that the same one can be unloaded before a swap or on
    ''' close.
    ''' </summary>
    Dim TempMSagent, TempCursor As String

    Private Sub MemorySkill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pic_count = 0
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init() 'INPUT THE DEFAULT MSAGENT NAME AND CURSOR
        ' TempMSagent must already be set by Init, which falls back to Merlin when no name is
        ' saved.
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Let memorize the objects")
        ' Blocks the form for five seconds while the greeting plays, before the board is built.
        Threading.Thread.Sleep(5000)
        'ASSIGN EVENT HANDLERS TO PICTUREBOXES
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
        AddHandler Pic16.Click, AddressOf Pic_Click

        AddHandler Pic17.Click, AddressOf Pic_Click
        AddHandler Pic18.Click, AddressOf Pic_Click
        AddHandler Pic19.Click, AddressOf Pic_Click
        AddHandler Pic20.Click, AddressOf Pic_Click
        AddHandler Pic21.Click, AddressOf Pic_Click
        AddHandler Pic22.Click, AddressOf Pic_Click
        AddHandler Pic23.Click, AddressOf Pic_Click
        AddHandler Pic24.Click, AddressOf Pic_Click
        AddHandler Pic25.Click, AddressOf Pic_Click
        AddHandler Pic26.Click, AddressOf Pic_Click
        AddHandler Pic27.Click, AddressOf Pic_Click
        AddHandler Pic28.Click, AddressOf Pic_Click
        AddHandler Pic29.Click, AddressOf Pic_Click
        AddHandler Pic30.Click, AddressOf Pic_Click
        AddHandler Pic31.Click, AddressOf Pic_Click
        AddHandler Pic32.Click, AddressOf Pic_Click
        'ADD PICTUREBOXES IN THE GROUPBOX
        ' Removed first so that each Add puts its box at the end of Controls on every runtime.
        PicBox.Controls.Clear()
        ' Pic32 is added first, so right after these Adds Pic32 sits at index 0 and Pic01 at index
        ' 31.
        PicBox.Controls.Add(Pic32)
        PicBox.Controls.Add(Pic31)
        PicBox.Controls.Add(Pic30)
        PicBox.Controls.Add(Pic29)
        PicBox.Controls.Add(Pic28)
        PicBox.Controls.Add(Pic27)
        PicBox.Controls.Add(Pic26)
        PicBox.Controls.Add(Pic25)

        PicBox.Controls.Add(Pic24)
        PicBox.Controls.Add(Pic23)
        PicBox.Controls.Add(Pic22)
        PicBox.Controls.Add(Pic21)
        PicBox.Controls.Add(Pic20)
        PicBox.Controls.Add(Pic19)
        PicBox.Controls.Add(Pic18)
        PicBox.Controls.Add(Pic17)

        PicBox.Controls.Add(Pic16)
        PicBox.Controls.Add(Pic15)
        PicBox.Controls.Add(Pic14)
        PicBox.Controls.Add(Pic13)
        PicBox.Controls.Add(Pic12)
        PicBox.Controls.Add(Pic11)
        PicBox.Controls.Add(Pic10)
        PicBox.Controls.Add(Pic09)
        PicBox.Controls.Add(Pic08)
        PicBox.Controls.Add(Pic07)
        PicBox.Controls.Add(Pic06)
        PicBox.Controls.Add(Pic05)
        PicBox.Controls.Add(Pic04)
        PicBox.Controls.Add(Pic03)
        PicBox.Controls.Add(Pic02)
        PicBox.Controls.Add(Pic01)
        'SET THE LOCATION OF PICTUREBOX CONT
        Dim i, j, k, X, Y As Integer
        j = 0
        k = 0
        ' Lays out 4 rows of 8 boxes, 80 px apart across and 85 px down; for example, i = 9 runs
        ' with j = 1 and k = 1, giving offsets (85, 95) from PicBox's location.
        For i = 0 To 31
            X = PicBox.Location.X + 5 + j * 80 'SET COLUMN NO. BASED ON WIDE OF PIC BY EVERY LOOP
            Y = PicBox.Location.Y + 10 + k * 85 'SET ROW NO. BASED ON HEIGHT OF PIC BY EVERY LOOP
            j = j + 1 'INCREASE FOR EACH COLUMN
            If j = 8 Then 'START NEW ROW FOR EVERY 8 COLUMNS
                j = 0
                k = k + 1
            End If
            PicBox.Controls(i).Location = New Point(X, Y)
            ' BringToFront moves the box to index 0 and pushes earlier boxes back by one, so
            ' Controls(i) is still the next untouched box on each pass; when the loop ends the
            ' order is reversed to Pic01 at 0 through Pic32 at 31, the index Pic_Click uses for
            ' each box, with Pic32 placed top left and Pic01 bottom right.
            PicBox.Controls(i).BringToFront()
        Next i
        'SET CURRENT PATH TO PICTURES FOLDER OF APPLICATION DIRECTORY
        CurrentPath = Application.StartupPath & "\Pictures"
        ' Every file in the folder is listed, not only images; Thumbs.db is filtered later in
        ' FillPictures.
        fnames = Directory.GetFiles(Path.Combine(Application.StartupPath, "Pictures")) 'GET THE PICTURE FILES IN THIS FOLDER
        FileNumbers = fnames.Length ' Count the pictures
        FillPictures() 'FILL UP THE PICTURE ARRAY WITH PICTURES 

    End Sub
    ''' <summary>
    ''' Handles every picture box: the matching If block loads Picname(n) scaled to 75 by 75 into
    ''' Controls(n) and sets p to n; if no block matches, p stays 0.
    ''' </summary>
    Private Sub Pic_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim p As Integer
        If sender Is Pic01 Then
            PicBox.Controls(0).BackgroundImage = New Bitmap(Image.FromFile(Picname(0)), 75, 75)
            p = 0
        End If

        If sender Is Pic02 Then
            PicBox.Controls(1).BackgroundImage = New Bitmap(Image.FromFile(Picname(1)), 75, 75)
            p = 1
        End If

        If sender Is Pic03 Then
            PicBox.Controls(2).BackgroundImage = New Bitmap(Image.FromFile(Picname(2)), 75, 75)
            p = 2
        End If

        If sender Is Pic04 Then
            PicBox.Controls(3).BackgroundImage = New Bitmap(Image.FromFile(Picname(3)), 75, 75)
            p = 3
        End If

        If sender Is Pic05 Then
            PicBox.Controls(4).BackgroundImage = New Bitmap(Image.FromFile(Picname(4)), 75, 75)
            p = 4
        End If

        If sender Is Pic06 Then
            PicBox.Controls(5).BackgroundImage = New Bitmap(Image.FromFile(Picname(5)), 75, 75)
            p = 5
        End If
        If sender Is Pic07 Then
            PicBox.Controls(6).BackgroundImage = New Bitmap(Image.FromFile(Picname(6)), 75, 75)
            p = 6
        End If
        If sender Is Pic08 Then
            PicBox.Controls(7).BackgroundImage = New Bitmap(Image.FromFile(Picname(7)), 75, 75)
            p = 7
        End If
        If sender Is Pic09 Then
            PicBox.Controls(8).BackgroundImage = New Bitmap(Image.FromFile(Picname(8)), 75, 75)
            p = 8
        End If
        If sender Is Pic10 Then
            PicBox.Controls(9).BackgroundImage = New Bitmap(Image.FromFile(Picname(9)), 75, 75)
            p = 9
        End If
        If sender Is Pic11 Then
            PicBox.Controls(10).BackgroundImage = New Bitmap(Image.FromFile(Picname(10)), 75, 75)
            p = 10
        End If
        If sender Is Pic12 Then
            PicBox.Controls(11).BackgroundImage = New Bitmap(Image.FromFile(Picname(11)), 75, 75)
            p = 11
        End If
        If sender Is Pic13 Then
            PicBox.Controls(12).BackgroundImage = New Bitmap(Image.FromFile(Picname(12)), 75, 75)
            p = 12
        End If
        If sender Is Pic14 Then
            PicBox.Controls(13).BackgroundImage = New Bitmap(Image.FromFile(Picname(13)), 75, 75)
            p = 13
        End If
        If sender Is Pic15 Then
            PicBox.Controls(14).BackgroundImage = New Bitmap(Image.FromFile(Picname(14)), 75, 75)
            p = 14
        End If
        If sender Is Pic16 Then
            PicBox.Controls(15).BackgroundImage = New Bitmap(Image.FromFile(Picname(15)), 75, 75)
            p = 15
        End If
        If sender Is Pic17 Then
            PicBox.Controls(16).BackgroundImage = New Bitmap(Image.FromFile(Picname(16)), 75, 75)
            p = 16
        End If
        If sender Is Pic18 Then
            PicBox.Controls(17).BackgroundImage = New Bitmap(Image.FromFile(Picname(17)), 75, 75)
            p = 17
        End If
        If sender Is Pic19 Then
            PicBox.Controls(18).BackgroundImage = New Bitmap(Image.FromFile(Picname(18)), 75, 75)
            p = 18
        End If
        If sender Is Pic20 Then
            PicBox.Controls(19).BackgroundImage = New Bitmap(Image.FromFile(Picname(19)), 75, 75)
            p = 19
        End If
        If sender Is Pic21 Then
            PicBox.Controls(20).BackgroundImage = New Bitmap(Image.FromFile(Picname(20)), 75, 75)
            p = 20
        End If
        If sender Is Pic22 Then
            PicBox.Controls(21).BackgroundImage = New Bitmap(Image.FromFile(Picname(21)), 75, 75)
            p = 21
        End If
        If sender Is Pic23 Then
            PicBox.Controls(22).BackgroundImage = New Bitmap(Image.FromFile(Picname(22)), 75, 75)
            p = 22
        End If
        If sender Is Pic24 Then
            PicBox.Controls(23).BackgroundImage = New Bitmap(Image.FromFile(Picname(23)), 75, 75)
            p = 23
        End If
        If sender Is Pic25 Then
            PicBox.Controls(24).BackgroundImage = New Bitmap(Image.FromFile(Picname(24)), 75, 75)
            p = 24
        End If
        If sender Is Pic26 Then
            PicBox.Controls(25).BackgroundImage = New Bitmap(Image.FromFile(Picname(25)), 75, 75)
            p = 25
        End If
        If sender Is Pic27 Then
            PicBox.Controls(26).BackgroundImage = New Bitmap(Image.FromFile(Picname(26)), 75, 75)
            p = 26
        End If
        If sender Is Pic28 Then
            PicBox.Controls(27).BackgroundImage = New Bitmap(Image.FromFile(Picname(27)), 75, 75)
            p = 27
        End If
        If sender Is Pic29 Then
            PicBox.Controls(28).BackgroundImage = New Bitmap(Image.FromFile(Picname(28)), 75, 75)
            p = 28
        End If
        If sender Is Pic30 Then
            PicBox.Controls(29).BackgroundImage = New Bitmap(Image.FromFile(Picname(29)), 75, 75)
            p = 29
        End If
        If sender Is Pic31 Then
            PicBox.Controls(30).BackgroundImage = New Bitmap(Image.FromFile(Picname(30)), 75, 75)
            p = 30
        End If
        If sender Is Pic32 Then
            PicBox.Controls(31).BackgroundImage = New Bitmap(Image.FromFile(Picname(31)), 75, 75)
            p = 31
        End If
        ' Repaints now so the newly shown picture is visible during the sleeps below, which block
        ' the form.
        Refresh()
        click_cnt = click_cnt + 1
        ' Example: clicking Pic03 then Pic20 sets pic1 = 2 on the first click and pic2 = 19 on the
        ' second.
        If click_cnt = 1 Then
            pic1 = p
        Else
            pic2 = p
        End If
        If click_cnt = 2 Then
            ' Clicking the same box twice is not a guess: the count goes back to 1 and that box
            ' stays the first pick.
            If pic1 = pic2 Then
                click_cnt = 1
                pic1 = p
            Else
                ' Paths are compared, not pixels; since FillPictures can draw one file for several
                ' slots, any two boxes holding that path count as a pair.
                If (Picname(pic1) = Picname(pic2)) Then
                    CtlAgent.playAgent("Congratulate_2")
                    CtlAgent.speakAgent("Bravo")
                    ' Disabled boxes raise no Click, so a matched box cannot be picked again and
                    ' pic_count counts each box once.
                    PicBox.Controls(pic1).Enabled = False
                    PicBox.Controls(pic2).Enabled = False
                    Threading.Thread.Sleep(2500)
                    pic_count = pic_count + 2
                    If pic_count = 32 Then
                        CtlAgent.speakAgent("Game is over")
                    End If
                Else
                    CtlAgent.speakAgent("Try again")
                    CtlAgent.playAgent("sad")
                    Threading.Thread.Sleep(2000)
                    ' Both images are cleared after the pause, so the player has to remember where
                    ' they were.
                    PicBox.Controls(pic1).BackgroundImage = Nothing
                    PicBox.Controls(pic2).BackgroundImage = Nothing
                    click_cnt = 0
                End If
                ' Ends the turn for both outcomes, so the next click becomes pic1.
                click_cnt = 0
            End If
        End If
    End Sub

    Private Sub FillPictures()
        Dim I, i1 As Integer
        Dim rNumer As New Random
        Dim imageNum(15) As Integer
        If (FileNumbers > 0) Then
            FileIdx = 0
            For I = 0 To 15
                ' Next excludes the upper bound, so any of fnames(0) to fnames(FileNumbers - 1) is
                ' drawn. The same file can be drawn for several I.
                i1 = rNumer.Next(0, FileNumbers)
                'prevent thumbs.db from being a picture entry
                If (UCase(Path.GetFileName(fnames(i1))) <> "THUMBS.DB") Then
                    Picname(I) = fnames(i1)
                    Picname(I + 16) = fnames(i1)
                Else
                    ' The file after a Thumbs.db entry is used in its place.
                    Picname(I) = fnames((i1 + 1) Mod FileNumbers)
                    Picname(I + 16) = fnames((i1 + 1) Mod FileNumbers)
                End If
            Next
            Reshuffle()
        Else
            ' Picname is left empty in this branch.
            MessageBox.Show("No Pictures copied", "Memory Test")
        End If
    End Sub
    ''' <summary>
    ''' Mixes Picname in place with 2500 swaps of two random indices in 0 to 31; the set of paths is
    ''' unchanged, so pairs stay pairs, and a swap where i4 = j does nothing.
    ''' </summary>
    Private Sub Reshuffle()
        Dim temp As String, j, i2, i3, i4 As Integer
        Dim r1 As New Random
        For i2 = 1 To 50
            For i3 = 1 To 50
                i4 = r1.Next(0, 32)
                j = r1.Next(0, 32)
                temp = Picname(i4)
                Picname(i4) = Picname(j)
                Picname(j) = temp
            Next
        Next
    End Sub
    ''' <summary>
    ''' Lets the player pick another agent; the old one is unloaded first and TempMSagent is
    ''' updated, so later unloads target the new one.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim btemp As New MSagents
        Dim AnsNum As DialogResult
        AnsNum = btemp.ShowDialog()
        If AnsNum = Windows.Forms.DialogResult.Cancel Then 'If cancelled
        Else
            ' In VB, comparing a String with Nothing treats Nothing as empty, so an empty name
            ' also skips the swap.
            If btemp.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = btemp.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Lets have fun together")
            End If
        End If
        ' Runs on every path through the handler, Cancel included.
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Says goodbye and waits five seconds so the speech can play, then unloads the agent and
    ''' disposes any custom cursor loaded from file; the shared default cursor is left alone.
    ''' </summary>
    Private Sub MemorySkill_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts a new round on the same files: Reshuffle only reorders Picname, so no new pictures
    ''' are drawn; every box is cleared and re-enabled, and the turn and match counters are reset.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CtlAgent.playAgent("Domagic1")

        Threading.Thread.Sleep(3000)
        Call Reshuffle()
        Dim y As Integer
        For y = 0 To 31
            PicBox.Controls(y).BackgroundImage = Nothing
            PicBox.Controls(y).Enabled = True
        Next
        click_cnt = 0
        pic_count = 0
    End Sub

    ''' <summary>
    ''' Moves the agent to the coordinates chosen in the MoveAgent dialog; Cancel leaves it where it
    ''' is.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim btemp As New MoveAgent
        Dim AnsNum As DialogResult
        Dim tempLocationX, tempLocationY As Integer
        AnsNum = btemp.ShowDialog()
        If AnsNum = Windows.Forms.DialogResult.Cancel Then 'If cancelled
        Else
            tempLocationX = btemp.TempLocX
            tempLocationY = btemp.TempLocY
            CtlAgent.MoveAgent(tempLocationX, tempLocationY)
        End If
    End Sub

    ''' <summary>
    ''' The cursor file is loaded by name from the MyCursors folder under the application directory.
    ''' </summary>
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim btemp As New MyCursors
        Dim AnsNum As DialogResult
        AnsNum = btemp.ShowDialog()
        If AnsNum = Windows.Forms.DialogResult.Cancel Then 'If cancelled
        Else
            TempCursor = btemp.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor) 'Resets Cursor
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' The menu text doubles as the play state: "On" means nothing is playing, so the click asks
    ''' for a file, opens and plays it and flips the text; otherwise the device is stopped and
    ''' closed.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim btemp As New GetSoundFiles
        Dim AnsNum As DialogResult
        Dim temp As String
        If (mPlay.Text = "Play Music - On") Then
            AnsNum = btemp.ShowDialog()
            If AnsNum = Windows.Forms.DialogResult.Cancel Then
            Else

                temp = btemp.NewFileName
                If temp <> Nothing Then
                    AxMMControl1.FileName = temp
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
    ''' When playback finishes, the text goes back to "On" so the next click offers a new file, and
    ''' the device is closed to match.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If (e.notifyCode = 1) Then 'SUCCESSFUL
            mPlay.Text = "Play Music - On" ' RESET THE BTN
            AxMMControl1.Command = "Close"
        End If
    End Sub
    ''' <summary>
    ''' Reads the agent and cursor names from the first line of two files in System Files;
    ''' OpenOrCreate makes an empty file when one is missing, and ReadLine then returns Nothing.
    ''' </summary>
    Private Sub Init()
        Dim FileStr As FileStream
        Dim resoString As String
        Dim StrIn As StreamReader
        Dim FileStrcursors As FileStream
        Dim StrIncursors As StreamReader
        Dim resoStringcursors As String
        FileStr = New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        StrIn = New StreamReader(FileStr)

        FileStrcursors = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        StrIncursors = New StreamReader(FileStrcursors)

        Try
            StrIn.BaseStream.Seek(0, SeekOrigin.Begin)
            resoString = StrIn.ReadLine()
            FileStr.Close()
            StrIn.Close()
            TempMSagent = resoString
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"  'IF NO AGENT FOUND THEN MEARLIN IS DEFAULT AGNT
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            StrIncursors.BaseStream.Seek(0, SeekOrigin.Begin)
            resoStringcursors = StrIncursors.ReadLine()
            ' Any exception from reading the line or building the cursor lands in the Catch, which
            ' falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & resoStringcursors) 'Resets Cursor
            FileStrcursors.Close()
            StrIncursors.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileStrcursors.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Copies an image chosen by the user into the Pictures folder under the name given in the
    ''' dialog.
    ''' </summary>
    Private Sub mAddPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TempStr As AddPictures
        Dim AnsNum As DialogResult
        Dim NewPicName, NewFileName As String
        TempStr = New AddPictures
        AnsNum = TempStr.ShowDialog()
        ' Cancelling while the folder has no files closes the form, since no board can be filled.
        If AnsNum = Windows.Forms.DialogResult.Cancel Then  'IF CANCELD
            If FileNumbers = 0 Then
                CtlAgent.speakAgent("Bye Bye Copy the pictures and come back soon")
                Threading.Thread.Sleep(2000)
                CtlAgent.UnloadAgent(TempMSagent)
                Me.Close()
            End If
        Else
            NewFileName = TempStr.NewFileName
            NewPicName = TempStr.NewPicName
            'CHECK IF PICTURE
            Try
                ' Loading the file serves only as a check; a file that cannot be read as an image
                ' stops the method before anything is copied.
                Dim p As Bitmap = CType(Drawing.Image.FromFile(NewFileName), Bitmap)
            Catch ex As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")
                Exit Sub
            End Try
            Try
                Dim dest1 As String = Application.StartupPath + "\Pictures\" + NewPicName
                ' File.Copy without overwrite throws if a file of that name already exists, which
                ' leads to the copying error message.
                System.IO.File.Copy(NewFileName, dest1)
            Catch ex As Exception
                MessageBox.Show("Error in copying", "Add Pictures")
                Exit Sub
            End Try
            ' Only the file list and count are refreshed; the current board keeps its paths until
            ' FillPictures runs again, which in this class happens only in Load.
            fnames = Directory.GetFiles(Application.StartupPath & "\Pictures")
            FileNumbers = fnames.Length ' Count the pictures
        End If

    End Sub
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same as mPlay_Click and keyed on mPlay.Text, so the menu and the toolbar share one play
    ''' state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim btemp As New GetSoundFiles
        Dim AnsNum As DialogResult
        Dim temp As String
        If (mPlay.Text = "Play Music - On") Then
            AnsNum = btemp.ShowDialog()
            If AnsNum = Windows.Forms.DialogResult.Cancel Then
            Else

                temp = btemp.NewFileName
                If temp <> Nothing Then
                    AxMMControl1.FileName = temp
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
    ''' Same as mCursor_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim btemp As New MyCursors
        Dim AnsNum As DialogResult
        AnsNum = btemp.ShowDialog()
        If AnsNum = Windows.Forms.DialogResult.Cancel Then 'If cancelled
        Else
            TempCursor = btemp.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor) 'Resets Cursor
                CtlAgent.playAgent("Pleased")

            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same agent swap as mSpeechChar_Click, with a different spoken line.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim btemp As New MSagents
        Dim AnsNum As DialogResult
        AnsNum = btemp.ShowDialog()
        If AnsNum = Windows.Forms.DialogResult.Cancel Then 'If cancelled
        Else
            If btemp.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = btemp.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach math tables")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Opens the same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same restart as Button1_Click.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        CtlAgent.playAgent("Domagic1")

        Threading.Thread.Sleep(3000)
        Call Reshuffle()
        Dim y As Integer
        For y = 0 To 31
            PicBox.Controls(y).BackgroundImage = Nothing
            PicBox.Controls(y).Enabled = True
        Next
        click_cnt = 0
        pic_count = 0

    End Sub
End Class

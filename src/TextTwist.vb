Imports System.IO
Public Class TextTwist

    Dim DicAll, Dic5L, Dic6L, Dic7L, PossibleWords As ArrayList
    Dim ChoosenWord As String

    Dim Difficulty As Integer
    Dim FirstRun As Boolean 'To determine whether the form just loaded or not 
    Dim NowPlaying As Boolean 'To determine whether the user is playing the game currently or not
    Dim GameTimerSec As Integer 'To cut the Timer by seconds and show what is left
    Dim GameTimer As Integer 'To count down the timer to 10 seconds every Proceedd


    Dim CtlAgent As New MyAgentFunctions
    Dim TempMSagent, TempCursor As String

    Private Sub TextTwist_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        ' Sleep blocks the UI thread for 5 seconds while the agent waves and speaks.
        System.Threading.Thread.Sleep(5000)
        ' The agent is unloaded by the same name it was loaded with.
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with letters")
        ' The form stays unresponsive for 5 seconds during the greeting.
        System.Threading.Thread.Sleep(5000)
        ' FirstRun stays True until the first NewGame, which is what makes that call run Startup.
        FirstRun = True
        ' Proceed is off until the player submits a word that uses every letter.
        Me.btn_Proceed.Enabled = False
        Me.lbl_Notes.Text = ""

    End Sub

    Private Sub mnu_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub mnu_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If NowPlaying Or Me.btn_Proceed.Enabled Then
            Dim help As MsgBoxResult
            help = MsgBox("Are you sure you want to exit the game?", MsgBoxStyle.YesNo)
            If help = vbNo Then Exit Sub
        End If
        End

    End Sub
    
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' This only syncs the menu check marks. Difficulty itself is set when a new game starts.
        If Me.ToolStripComboBox1.SelectedIndex = 1 Then 'If user chose Medium
            MessageBox.Show(Me.ToolStripComboBox1.SelectedItem)
            Me.mnu_Beginner.Checked = False
            Me.mnu_Medium.Checked = True
            Me.mnu_Expert.Checked = False
            If NowPlaying Then 'If a game is going on, then force the user to start a new one to affect the change
                MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
            End If

        End If

        If Me.ToolStripComboBox1.SelectedIndex = 0 Then 'Beginner Level
            MessageBox.Show(Me.ToolStripComboBox1.SelectedItem)
            Me.mnu_Beginner.Checked = True
            Me.mnu_Medium.Checked = False
            Me.mnu_Expert.Checked = False
            If NowPlaying Then 'If a game is going on, then force the user to start a new one to affect the change
                MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
            End If
        End If

        If Me.ToolStripComboBox1.SelectedIndex = 2 Then
            MessageBox.Show(Me.ToolStripComboBox1.SelectedItem)
            Me.mnu_Beginner.Checked = False
            Me.mnu_Medium.Checked = False
            Me.mnu_Expert.Checked = True
            If NowPlaying Then 'If a game is going on, then force the user to start a new one to affect the change
                MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub mnu_Beginner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Beginner.Click
        Me.mnu_Beginner.Checked = True
        Me.mnu_Medium.Checked = False
        Me.mnu_Expert.Checked = False
        If NowPlaying Then
            MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnu_Medium_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Medium.Click
        Me.mnu_Beginner.Checked = False
        Me.mnu_Medium.Checked = True
        Me.mnu_Expert.Checked = False
        If NowPlaying Then
            MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnu_Expert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Expert.Click
        Me.mnu_Beginner.Checked = False
        Me.mnu_Medium.Checked = False
        Me.mnu_Expert.Checked = True
        If NowPlaying Then
            MsgBox("You should play a new game in order to affect this change", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnu_NewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_NewGame.Click
        ' The player is asked to confirm only while a round is running or a finished round is
        ' waiting on Proceed.
        If NowPlaying Or Me.btn_Proceed.Enabled Then
            Dim help As MsgBoxResult
            help = MsgBox("Are you sure you want to end the current game and play another new one?", MsgBoxStyle.YesNo)
            If help = vbNo Then Exit Sub
        End If
        ' The level is read from the menu checks only here. A change made mid-game takes effect
        ' only with the next new game.
        If Me.mnu_Beginner.Checked Then 'if Beginner
            Me.Difficulty = 1
            Me.Button6.Visible = False
            Me.Button7.Visible = False
        ElseIf Me.mnu_Medium.Checked Then 'if medium
            Me.Difficulty = 2
            Me.Button6.Visible = True
            Me.Button7.Visible = False
        Else 'if Expert
            Me.Difficulty = 3
            Me.Button6.Visible = True
            Me.Button7.Visible = True
        End If
        ' A new game from the menu resets the clock to 240 seconds, dropping any earlier Proceed
        ' cuts.
        Me.GameTimer = 240
        NewGame()
    End Sub

    Private Sub btn_Submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Submit.Click
        ' Submitting does nothing before the first game has loaded the dictionaries or after the
        ' time is up.
        If Not NowPlaying Or FirstRun Then Exit Sub
        Dim a As String ' For the current word that has been entered in the textbox
        Dim i As Integer 'Counter
        Dim help As Boolean 'To check whether the test is in the dictionary or not


        a = Me.txt_UserSubmit.Text
        If a.Length < 3 Then ' If the user entered a wrong word (less than 3)
            Me.lbl_Notes.Text = "The word should be at least contains 3 letters"
            Clear()
            Exit Sub
        End If

        For i = 0 To Me.listbox_CorrectWords.Items.Count - 1 ' Check if the word has been entered by the user before
            ' CompareMethod.Text makes the repeat check case-insensitive, matching the dictionary
            ' search below.
            If StrComp(Me.listbox_CorrectWords.Items(i), a, CompareMethod.Text) = 0 Then
                lbl_Notes.Text = "You already submitted this word (" & a & ")"
                Clear()
                Exit Sub

            End If
        Next

        help = False

        For i = 0 To PossibleWords.Count - 1 ' Seach in the specified list of an array
            If StrComp(a, PossibleWords.Item(i).ToString, CompareMethod.Text) = 0 Then
                help = True
                Exit For 'if found, exit from the FOR LOOP
            End If
        Next

        If help Then ' if the word is found is the dictionary, then congratulate the user.
            ' 4 + Difficulty is the full word length (5, 6 or 7). Only a word that uses every
            ' letter enables Proceed.
            If a.Length = 4 + Me.Difficulty Then
                lbl_Notes.Text = "Excellent (" & a & ")"
                ' Proceed stays enabled after this, so the player may still move on to the next
                ' level once time runs out.
                Me.btn_Proceed.Enabled = True
            Else
                lbl_Notes.Text = "Correct Word (" & a & ")"
            End If
            Me.listbox_CorrectWords.Items.Add(a)
            ' When every possible word has been found, the round ends early and the timer stops.
            If listbox_CorrectWords.Items.Count = PossibleWords.Count Then
                lbl_Notes.Text = "Excellent, you submitted all the possible words"
                NowPlaying = False
                TimerGame.Enabled = False
                Exit Sub
            End If

        Else
            lbl_Notes.Text = "Sorry, this word does not supported in our dictionary (" & a & ")"
        End If
        Clear()

    End Sub

    Private Sub btn_Twist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Twist.Click
        If NowPlaying And Not FirstRun Then
            Clear()
            Twist()
        End If
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        If NowPlaying And Not FirstRun Then
            Clear()
        End If
    End Sub

    Private Sub TimerGame_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerGame.Tick
        ' TimerGame ticks every 1000 ms, so this counts whole seconds.
        Me.GameTimerSec = Me.GameTimerSec - 1
        Me.lbl_Timer.Text = CStr(GameTimerSec)
        If GameTimerSec = 0 Then
            NowPlaying = False
            ' An enabled Proceed means a full-length word was found during this round.
            If btn_Proceed.Enabled Then
                lbl_Notes.Text = "You are qualified to proceed with the next level"
            Else
                lbl_Notes.Text = "Game Over, Time is up"
            End If

            'Show all the possible words
            listbox_CorrectWords.Items.Clear() 'First, clear it
            Dim i As Integer
            ' On time-up the player's list is replaced with every possible word, so the answers
            ' are shown.
            For i = 0 To PossibleWords.Count - 1
                listbox_CorrectWords.Items.Add((PossibleWords.Item(i)))
            Next

            NowPlaying = False
            TimerGame.Enabled = False
        End If
    End Sub

    Private Sub btn_Proceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Proceed.Click
        ' Each level passed takes 25 seconds off the next round, down to a floor of 10. Starting
        ' at 240 that gives 215, 190, ... 15, then 10 from the tenth level on.
        GameTimer = GameTimer - 25
        If GameTimer <= 10 Then
            GameTimer = 10
        End If
        NewGame()
        
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button1.Text
            ' Disabling the button stops the same letter tile from being used twice in one word
            ' until Clear runs.
            Me.Button1.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button2.Text
            Me.Button2.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button3.Text
            Me.Button3.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button4.Text
            Me.Button4.Enabled = False
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button5.Text
            Me.Button5.Enabled = False
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button6.Text
            Me.Button6.Enabled = False
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If NowPlaying And Not FirstRun Then
            Me.txt_UserSubmit.Text = Me.txt_UserSubmit.Text + Me.Button7.Text
            Me.Button7.Enabled = False
        End If
    End Sub

    Private Sub lbl_Notes_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Notes.MouseDoubleClick
        ' ListBox1 holds the chosen word followed by every possible word, so toggling it shows the
        ' answers.
        If Not Me.ListBox1.Visible Then
            Me.ListBox1.Visible = True
        Else
            Me.ListBox1.Visible = False
        End If
    End Sub

    Public Sub Startup() ' This holds when the program is opened and playing the first game.
        ' This holds to open the dictionary and load it
        Dim oDic5L As System.IO.StreamReader
        Dim oDic6L As System.IO.StreamReader
        Dim oDic7L As System.IO.StreamReader
        Dim oDicAll As System.IO.StreamReader
        Dim llDicAll, llDic5L, llDic6L, llDic7L As FileInfo
        Dim line As String
        Dim llTotal As Integer
        NowPlaying = False
        oDicAll = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath + "\Dic\DicAll.txt")
        oDic5L = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath + "\Dic\Dic5L.txt")
        oDic6L = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath + "\Dic\Dic6L.txt")
        oDic7L = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath + "\Dic\Dic7L.txt")

        llDicAll = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath + "\Dic\DicAll.txt") ' Check the lengh of each files
        llDic5L = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath + "\Dic\Dic5L.txt")
        llDic6L = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath + "\Dic\Dic6L.txt")
        llDic7L = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath + "\Dic\Dic7L.txt")

        ' The bar is measured in file bytes. Each line read adds its length plus 2 for the CR LF
        ' that ReadLine drops, which fits single-byte text with Windows line ends.
        llTotal = llDicAll.Length + llDic5L.Length + llDic6L.Length + llDic7L.Length 'Specify the total length of the files
        Me.PB_Loading.Style = ProgressBarStyle.Blocks
        Me.PB_Loading.Minimum = 0
        ' The last line of each of the four files may have no line end, so 2 bytes per file are allowed over.
        Me.PB_Loading.Maximum = llTotal + 8
        Me.PB_Loading.Value = 0
        ' Load the Dictionary in array list
        DicAll = New ArrayList
        line = oDicAll.ReadLine
        While Not line Is Nothing
            PB_Loading.Value = PB_Loading.Value + line.Length + 2
            DicAll.Add(line.ToString)
            line = oDicAll.ReadLine
        End While

        Dic5L = New ArrayList
        line = oDic5L.ReadLine
        While Not line Is Nothing
            PB_Loading.Value = PB_Loading.Value + line.Length + 2
            Dic5L.Add(line.ToString)
            line = oDic5L.ReadLine
        End While

        Dic6L = New ArrayList
        line = oDic6L.ReadLine
        While Not line Is Nothing
            PB_Loading.Value = PB_Loading.Value + line.Length + 2
            Dic6L.Add(line.ToString)
            line = oDic6L.ReadLine
        End While

        Dic7L = New ArrayList
        line = oDic7L.ReadLine
        While Not line Is Nothing
            PB_Loading.Value = PB_Loading.Value + line.Length + 2
            Dic7L.Add(line.ToString)
            line = oDic7L.ReadLine
        End While


        oDicAll.Close()
        oDic5L.Close()
        oDic6L.Close()
        oDic7L.Close()
        Me.TimerGame.Enabled = False
    End Sub

    Public Sub NewGame() ' Once the game started, this is the holder to loop whenever the user want to play a new game.
        Dim ii As Integer 'Counter
        Dim Temp1, Temp2 As String 'Temp1 holds one word from the dictionary and Temp2 is used to prevent the changes in the choosen word
        Dim i As Integer 'Counter
        Dim CurrentChar As String ' Current character from temp1
        Dim LenghtOfDDic As Integer ' To share in generating the random number
        Dim help As Boolean 'To check whether the letters of any word of the possible words can be formed by the choosen letters or not
        Dim Y As Integer ' To use the choosen number in the inStr fuction


        'At first, if it is firstRun, then initialize all the variables
        If FirstRun Then
            ' The dictionaries are read once, on the first game only. Later games reuse the lists
            ' in memory.
            Startup()
            FirstRun = False
        End If

        btn_Proceed.Enabled = False 'Disable the proceedd button
        Clear() ' clear any field


        Randomize() ' to generate new random numbers aech time the progrom runs
        'Generate the choosen word ' According to the level chosen

        If Difficulty = 1 Then
            LenghtOfDDic = Dic5L.Count
            Y = Int(LenghtOfDDic * Rnd())
            ChoosenWord = Dic5L.Item(Y)
        ElseIf Difficulty = 2 Then
            LenghtOfDDic = Dic6L.Count
            Y = Int(LenghtOfDDic * Rnd())
            ChoosenWord = Dic6L.Item(Y)
        Else
            LenghtOfDDic = Dic7L.Count
            Y = Int(LenghtOfDDic * Rnd())
            ChoosenWord = Dic7L.Item(Y)
        End If


        ' One a word is choosen, find all the possible words that can be written with the choosen ones

        LenghtOfDDic = DicAll.Count - 1
        ' The bar now steps once per DicAll entry while possible words are searched.
        PB_Loading.Value = 0
        PB_Loading.Minimum = 0
        PB_Loading.Maximum = LenghtOfDDic
        PB_Loading.Step = 1
        PossibleWords = New ArrayList
        'Generate all possible words


        ' First delete the possible words (from any pervious game) from the list box
        listbox_CorrectWords.Items.Clear()
        ListBox1.Items.Clear()

        ' Then go to display the choosen word in List Box 1
        ListBox1.Items.Add(ChoosenWord)

        ' Then go to find the possible words and display them in the list boxes
        For ii = 0 To DicAll.Count - 1
            PB_Loading.PerformStep()
            Temp1 = DicAll.Item(ii)
            help = True 'By Default it is possible
            ' Temp2 is a fresh copy for every dictionary word, so removing letters never touches
            ' ChoosenWord.
            Temp2 = ChoosenWord
            ' Each letter of the dictionary word must be found in, and is then removed from, what
            ' is left of the chosen letters, so a letter can be used only as often as it occurs.
            ' For example, chosen "apple" and word "pap": p leaves "aple", a leaves "ple", p
            ' leaves "le", so the word fits. "pppa" fails on the third p.
            For i = 1 To Temp1.Length
                CurrentChar = Mid(Temp1, i, 1)
                ' CompareMethod.Text makes the letter match case-insensitive, so dictionary case
                ' does not matter.
                Y = InStr(1, Temp2, CurrentChar, CompareMethod.Text)
                If Y = 0 Then
                    help = False
                    Exit For
                ElseIf Y = 1 Then
                    ' A match at the first position keeps everything from the second letter on.
                    Temp2 = Mid(Temp2, 2, Temp2.Length)
                Else
                    ' Otherwise the letters before and after the match are joined, dropping only
                    ' the matched letter.
                    Temp2 = Mid(Temp2, 1, Y - 1) & Mid(Temp2, Y + 1, Temp2.Length)
                End If
            Next

            ' Only words whose every letter was found get here. The chosen word itself is listed
            ' only if DicAll holds it.
            If help Then  'if help= true means that the previous loop has been ended and the letter has been found 

                PossibleWords.Add(Temp1)
                ListBox1.Items.Add(Temp1)

            End If
        Next

        PB_Loading.Value = 0
        NowPlaying = True
        lbl_Notes.Text = "You should find the word that contains all letters listed below"
        ' The letters are shuffled onto the buttons before the clock starts.
        Twist()

        ' The countdown starts from GameTimer, which Proceed shortens level by level.
        GameTimerSec = GameTimer
        TimerGame.Enabled = True

    End Sub

    Public Sub Twist() ' It is used to twist the word and re-random all the letters
        Dim help As Integer
        Dim help1 As Boolean
        Dim RandomNumber As Integer 'To hold random numbers
        Dim i As Integer 'Counter
        Dim Temp As Integer ' used to help in swaping
        ' Difficulty 1/2/3 gives 5/6/7 letters, the length of the words in Dic5L/Dic6L/Dic7L.
        Dim KeepTrackLen As Integer = Difficulty + 4
        Dim KeepTrack(KeepTrackLen) As Integer ' To keep the track of the new position before shifting the word letters
        Dim TempArray(KeepTrackLen) As Integer

        ' Zero marks an empty slot. Draws are always 1 or more, so a leftover zero can never be
        ' mistaken for a used position.
        For help = 0 To KeepTrackLen - 1
            TempArray(help) = 0
        Next
        Randomize() 'Look for the random numbers for each time

        ' This builds a random ordering of the positions 1 to KeepTrackLen (5, 6 or 7), one per
        ' letter button. A draw already in TempArray is rejected and redrawn, so every position
        ' appears exactly once.
        For help = 0 To KeepTrackLen - 1
Loop1:
            ' Int(N * Rnd()) + 1 gives 1..N, matching the 1-based Mid positions. With N = 5 this
            ' is 1 to 5.
            Temp = Int(KeepTrackLen * Rnd()) + 1
            help1 = True
            For i = 0 To KeepTrackLen - 1
                If Temp = TempArray(i) Then
                    help1 = False
                    Exit For
                End If
            Next
            If help1 Then
                TempArray(help) = Temp
            Else
                GoTo Loop1
            End If

        Next
        'Now the random order is ready in the array TempArray

        ' To Swap each character in the word depending on the array of generated random numbers.
        Me.Button1.Text = Mid(ChoosenWord, TempArray(0), 1)
        Me.Button2.Text = Mid(ChoosenWord, TempArray(1), 1)
        Me.Button3.Text = Mid(ChoosenWord, TempArray(2), 1)
        Me.Button4.Text = Mid(ChoosenWord, TempArray(3), 1)
        Me.Button5.Text = Mid(ChoosenWord, TempArray(4), 1)

        ' Button6 and Button7 are filled only on the levels where they are visible. On Beginner
        ' they keep their old text but stay hidden.
        If Difficulty = 2 Then ' Medium level 
            Me.Button6.Text = Mid(ChoosenWord, TempArray(5), 1)
        ElseIf Difficulty = 3 Then  ' Expert level 
            Me.Button6.Text = Mid(ChoosenWord, TempArray(5), 1)
            Me.Button7.Text = Mid(ChoosenWord, TempArray(6), 1)
        End If

    End Sub
    ''' <summary>
    ''' All seven letter buttons are re-enabled, including any hidden ones.
    ''' </summary>
    Public Sub Clear() ' all fields will be cleaned
        Me.txt_UserSubmit.Text = ""

        Me.Button1.Enabled = True
        Me.Button2.Enabled = True
        Me.Button3.Enabled = True
        Me.Button4.Enabled = True
        Me.Button5.Enabled = True
        Me.Button6.Enabled = True
        Me.Button7.Enabled = True

    End Sub

    Private Sub Init()
        ' OpenOrCreate creates an empty file if it is missing. ReadLine on an empty file returns
        ' Nothing, so the Merlin agent is used.
        Dim Locfs As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate), CursorLocFS As System.IO.FileStream
        Dim Locsr As New System.IO.StreamReader(Locfs)
        CursorLocFS = New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim CursorLocSR As New StreamReader(CursorLocFS), x, y As String
        Try
            Locsr.BaseStream.Seek(0, SeekOrigin.Begin)
            x = Locsr.ReadLine
            Locfs.Close()
            Locsr.Close()
            TempMSagent = x
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            CursorLocSR.BaseStream.Seek(0, SeekOrigin.Begin)
            y = CursorLocSR.ReadLine
            ' Any failure to build the saved cursor, including an empty file, falls back to the
            ' default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & y)
            CursorLocFS.Close()
            CursorLocSR.Close()
        Catch Ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            CursorLocFS.Close()
        End Try
    End Sub


    Private Sub GetNewCursor()
        Dim x As New MyCursors

        CtlAgent.speakAgent("Let me get you cursors")
        ' These two-second sleeps also block the UI thread around the dialog.
        System.Threading.Thread.Sleep(2000)
        If x.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = x.NewCursor
            ' An empty choice leaves the current cursor unchanged.
            If TempCursor <> vbNullString Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    
Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
    GetNewCursor()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim x As New GetSoundFiles
        Dim y As String

        ' The menu text doubles as the play state. The toolbar button and the menu item share it,
        ' so both strings must match exactly.
        If Me.mPlay.Text = "Play Music - On" Then
            If x.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                y = x.NewFileName
                If y <> vbNullString Then
                    Me.AxMMControl1.FileName = y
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

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Notify code 1 is MCI's successful-completion code, sent when playback ends. The menu
        ' resets so the next click picks a new file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim x As New GetSoundFiles
        Dim y As String

        If Me.mPlay.Text = "Play Music - On" Then
            If x.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                y = x.NewFileName
                If y <> vbNullString Then
                    Me.AxMMControl1.FileName = y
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
    Private Sub GetNewAgent()
        Dim x As New MSagents

        CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)
        If x.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            If x.MSagent <> vbNullString Then
                ' The current agent is unloaded by its own name before TempMSagent is replaced.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = x.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    Private Sub mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If NowPlaying Or Me.btn_Proceed.Enabled Then
            Dim help As MsgBoxResult
            help = MsgBox("Are you sure you want to end the current game and play another new one?", MsgBoxStyle.YesNo)
            If help = vbNo Then Exit Sub
        End If
        If Me.mnu_Beginner.Checked Then 'if Beginner
            Me.Difficulty = 1
            Me.Button6.Visible = False
            Me.Button7.Visible = False
        ElseIf Me.mnu_Medium.Checked Then 'if medium
            Me.Difficulty = 2
            Me.Button6.Visible = True
            Me.Button7.Visible = False
        Else 'if Expert
            Me.Difficulty = 3
            Me.Button6.Visible = True
            Me.Button7.Visible = True
        End If
        Me.GameTimer = 240
        NewGame()
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub
End Class

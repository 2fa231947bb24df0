' Builds the main menu of a desktop learning program. On load it reads a stored registration line
' and checks it against a key computed from the machine's user ID, then enables either the
' activity menus or only the register item. It then has an animated agent, named by a stored
' setting, greet the user, and the Closed handler says goodbye through the same agent name. Most
' click handlers each open one activity form modally, so the menu waits until that form closes.
' Two handlers check a user-chosen agent or cursor file and copy it into a folder under the
' startup path.
Imports System.Deployment.Application
Imports Microsoft.Win32
Imports System.IO

Public Class MainMenu

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Agent helper used by the load greeting and the close goodbye; mCopyAgents declares its own
    ''' local instance instead of using this one.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Agent name read at load, or the default, and reused by the Closed handler to reload the same
    ''' character for the goodbye.
    ''' </summary>
    Dim TempMSagent As String
    Dim fnames() As String
    Dim Filenumbers As Integer
    Dim rand As New Random
    Dim displayBitmap As Bitmap
    Dim zoom As Double = 1


    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
        ' The icon path is fixed relative to the program folder, so the System Files folder must
        ' sit beside the executable.
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")

        Dim readchar As Char
        Dim cntr, cntr1, pos, SumID, SumPD, ID As String
        Dim SumID1, SumPD1, SumKey, pword As Long
        Dim tempval As Boolean = False

        'check for the registration
        Dim CFILE As New FileStream(Application.StartupPath + "\ProductInfo.dat", FileMode.OpenOrCreate)
        Dim CStream As New StreamReader(CFILE)
        Dim intchar As Integer
        ' OpenOrCreate means a missing ProductInfo.dat is created empty instead of raising an
        ' error; the loop then reads every line and keeps only the last line's values.
        CStream.BaseStream.Seek(0, SeekOrigin.Begin)
        Do While CStream.Peek <> -1
            cntr = CStream.ReadLine()
            ' Each line is split at its first comma into an ID part and a key part, e.g. "AB,123"
            ' gives SumID "AB" and SumPD "123"; any later comma stays in the key part.
            intchar = cntr.IndexOf(",")
            SumID = cntr.Substring(0, intchar)
            SumPD = cntr.Substring(intchar + 1)

        Loop
        CFILE.Close()
        CStream.Close()

        'check for computer id

        cntr = MyFunctions.GenUserID.ToString
        ' Three character-code sums feed the check: SumID1 over the stored ID, SumPD1 over the
        ' whole user ID from GenUserID, and SumKey over that user ID's first five characters, so
        ' the user ID needs at least five characters. For a stored ID of "AB", SumID1 is 65 + 66 =
        ' 131.
        For intchar = 0 To SumID.Length - 1
            readchar = SumID.Chars(intchar)
            SumID1 = SumID1 + Asc(readchar)
        Next
        For intchar = 0 To cntr.Length - 1
            readchar = cntr.Chars(intchar)
            SumPD1 = SumPD1 + Asc(readchar)
        Next
        For intchar = 0 To 4
            'want to take first five only
            readchar = cntr.Chars(intchar)
            SumKey = SumKey + Asc(readchar)

        Next
        'verify the incoming key and stored key
        pword = SumID1 * SumPD1 / SumKey * 6895436
        ' SumPD is a string, so VB converts it for the numeric comparison with pword. A match
        ' enables every activity menu and Help and disables the register item. Otherwise the
        ' reverse happens, and tempval records the unregistered state for the spoken greeting.
        If pword = SumPD Then
            MnuAlphabet.Enabled = True
            MnuNumber.Enabled = True
            MnuColor.Enabled = True
            MnuGame.Enabled = True
            Mnuworld.Enabled = True
            MnuTime.Enabled = True
            Mnuanalytical.Enabled = True
            MnuSetting.Enabled = True
            MnuHelp.Enabled = True
            MenuComputer.Enabled = True
            MnuRegister.Enabled = False
        Else
            MnuAlphabet.Enabled = False
            MnuNumber.Enabled = False
            MnuColor.Enabled = False
            MnuGame.Enabled = False
            Mnuworld.Enabled = False
            MnuTime.Enabled = False
            Mnuanalytical.Enabled = False
            MnuSetting.Enabled = False
            MnuHelp.Enabled = False
            MenuComputer.Enabled = False
            MnuRegister.Enabled = True
            tempval = True
        End If
        'check for agents


        Dim MClass As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim MSagentF As New StreamReader(MClass)
        Try
            MSagentF.BaseStream.Seek(0, SeekOrigin.Begin)
            ' Only the first line of AgentCookie.dat is used as the agent name; an empty or newly
            ' created file makes ReadLine return Nothing, which falls back to Merlin below.
            cntr = MSagentF.ReadLine()
            MClass.Close()
            MSagentF.Close()
            TempMSagent = cntr

            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
            ' Any exception from loading, moving, animating or speaking lands in the catch, which
            ' tells the user to load the agent from the installation disk and closes the menu
            ' form.
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.MoveAgent(700, 450)
            ' Sleep blocks the form's thread, so the form does not respond for 3 seconds before
            ' the announcement and for another 10 seconds after it, before the agent is unloaded.
            System.Threading.Thread.Sleep(3000)

            CtlAgent.playAgent("Announce")
            CtlAgent.speakAgent("Welcome to Digital School")
            ' tempval is set only on the failed registration path, so the second sentence spoken
            ' matches the menu state chosen above.
            If tempval Then
                CtlAgent.speakAgent("Please register your product")
            Else
                CtlAgent.speakAgent("Lets have fun together")
            End If
            System.Threading.Thread.Sleep(10000)
            CtlAgent.UnloadAgent(TempMSagent)
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Like the other activity handlers below, this creates a new form on each click and shows it
    ''' modally, so the main menu is blocked until the child form closes.
    ''' </summary>
    Private Sub MCatchAlphabets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MCatchAlphabets.Click
        Dim ChildForm As New CatchAlphabets
        ChildForm.ShowDialog()
    End Sub

    Private Sub MClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MClock.Click
        Dim ChildForm As New Clock
        ChildForm.ShowDialog()
    End Sub

    Private Sub MIdentifyLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MIdentifyLetters.Click
        Dim ChildForm As New IdentifyAlphabets
        ChildForm.ShowDialog()
    End Sub

    Private Sub MSpellWords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSpellWords.Click
        Dim ChildForm As New Spellwords
        ChildForm.ShowDialog()
    End Sub

    Private Sub mMissingLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMissingLetters.Click
        Dim ChildForm As New MissingLetters
        ChildForm.ShowDialog()
    End Sub

    Private Sub mLearnWords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mLearnWords.Click
        Dim ChildForm As New LearnWords
        ChildForm.ShowDialog()
    End Sub

    Private Sub mLearnNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mLearnNumbers.Click
        Dim ChildForm As New MyNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mIdentifyNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mIdentifyNumbers.Click
        Dim ChildForm As New IdentifyNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mCatchNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCatchNumbers.Click
        Dim ChildForm As New CatchNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mCounting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCounting.Click
        Dim ChildForm As New numcounting
        ChildForm.ShowDialog()
    End Sub

    Private Sub mColorPaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mColorPaper.Click
        Dim ChildForm As New ColorPaper
        ChildForm.ShowDialog()
    End Sub

    Private Sub mPaintBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPaintBook.Click
        Dim ChildForm As New PaintBook
        ChildForm.ShowDialog()
    End Sub

    Private Sub mPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPuzzle.Click
        Dim ChildForm As New Puzzles
        ChildForm.ShowDialog()

    End Sub

    Private Sub mScramableNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mScramableNumbers.Click
        Dim ChildForm As New ScrambleNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mSpellNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpellNumbers.Click

        Dim ChildForm As New SpellNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mMissingNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMissingNumbers.Click
        Dim ChildForm As New MissingNumbers
        ChildForm.ShowDialog()
    End Sub

    Private Sub mMemorySkills_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMemorySkills.Click
        Dim ChildForm As New MemorySkill
        ChildForm.ShowDialog()
    End Sub

    Private Sub mCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCalendar.Click
        Dim ChildForm As New Calendar
        ChildForm.ShowDialog()
    End Sub

    Private Sub mNumberAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mNumberAdd.Click
        Dim ChildForm As New NumbersAdd
        ChildForm.ShowDialog()
    End Sub

    Private Sub mDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDictionary.Click
        Dim ChildForm As New Dictionary
        ChildForm.ShowDialog()
    End Sub

    Private Sub mPhotoalbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPhotoalbum.Click
        Dim ChildForm As New photoalbum
        ChildForm.ShowDialog()
    End Sub

    Private Sub mCalcAge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCalcAge.Click
        Dim ChildForm As New CalcAge
        ChildForm.ShowDialog()
    End Sub

    Private Sub MNum2words_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNum2words.Click
        Dim ChildForm As New Numtowords
        ChildForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs after the form has closed: it reloads the agent chosen at load by name, plays two
    ''' animations and the farewell, and waits 7 seconds before unloading it. Any failure is
    ''' swallowed, so closing never shows an error.
    ''' </summary>
    Private Sub MainMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Sad")
            CtlAgent.playAgent("Wave")
            CtlAgent.speakAgent("Bye Bye come back soon")
            System.Threading.Thread.Sleep(7000)
            CtlAgent.UnloadAgent(TempMSagent)
        Catch ex As Exception
            ' The agent could not be loaded, so the goodbye is skipped.
        End Try
        Me.Close()
    End Sub

    Private Sub mNumberSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mNumberSub.Click
        Dim ChildForm As New NumbersSub
        ChildForm.ShowDialog()
    End Sub

    Private Sub mCopyAgents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCopyAgents.Click
        ' This local instance shadows the form-level CtlAgent, so the test load below works on a
        ' separate helper object.
        Dim CtlAgent As New MyAgentFunctions
        Dim selectedfilename, selectedimage, TempFileName As String
        Dim tempno As Integer
        Dim MyAgentForm As New AddAgents
        ' Any result other than Cancel counts as acceptance. NewFileName is the source path to
        ' copy, and NewPicName supplies both the agent name and the destination file name.
        If MyAgentForm.ShowDialog <> DialogResult.Cancel Then
            selectedfilename = MyAgentForm.NewFileName
            selectedimage = MyAgentForm.NewPicName
        Else
            Exit Sub
        End If

        'get agent name
        tempno = selectedimage.LastIndexOf("\")
        TempFileName = selectedimage.Substring(tempno + 1)
        TempFileName = TempFileName.Substring(0, TempFileName.Length - 4)
        'load agent
        Try
            ' Loading and then unloading by name only tests that the agent can be used; a failure
            ' shows a message and returns before any file is copied.
            CtlAgent.loadAgent(TempFileName)
            CtlAgent.UnloadAgent(TempFileName)

        Catch ex As Exception
            MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
            Exit Sub
        End Try
        'copy agent file
        Try
            TempFileName = Application.StartupPath + "\MSagents\" + selectedimage
            ' File.Copy without the overwrite flag throws when the destination already exists, so
            ' a repeat copy reaches the same message as any other copy error.
            File.Copy(selectedfilename, TempFileName)
        Catch ex As Exception
            MessageBox.Show("Error in copying or agent already copies", "Add Agents")
        End Try

    End Sub

    ''' <summary>
    ''' The handlers from here on follow the same modal pattern as the earlier ones, only with a
    ''' different variable name.
    ''' </summary>
    Private Sub mVideoList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mVideoList.Click
        Dim MyFormToLoad As New MyVideoList
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mAudioList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAudioList.Click
        Dim MyFormToLoad As New MyAudioList
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mMathtable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMathtable.Click
        Dim MyFormToLoad As New MathTables
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mMathMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMathMulti.Click
        Dim MyFormToLoad As New MathMulti
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mAddressBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddressBook.Click
        Dim MyFormToLoad As New MyAddressBook
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mBirthdayList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBirthdayList.Click
        Dim MyFormToLoad As New BirthDays
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mWorldAround_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mWorldAround.Click
        Dim MyFormToLoad As New WorldAround
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mCopyCur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCopyCur.Click
        Dim selectedfilename, selectedimage, TempFileName As String
        Dim MyAgentForm As New AddCursors
        If MyAgentForm.ShowDialog <> DialogResult.Cancel Then
            selectedfilename = MyAgentForm.NewFileName
            selectedimage = MyAgentForm.NewPicName
        Else
            Exit Sub
        End If

        Try
            ' Constructing a Cursor from the chosen file is the validity test; the object is not
            ' used afterwards, and a file that cannot be read as a cursor stops before copying.
            Dim mmc As New Cursor(selectedfilename)
        Catch ex As Exception
            MessageBox.Show("Invalid Cursor", "Add Cursors")
            Exit Sub
        End Try
        'copy cursor file
        Try
            TempFileName = Application.StartupPath + "\MyCursors\" + selectedimage
            ' The destination is the MyCursors folder under the program folder, named by
            ' NewPicName, and an existing file there makes the copy fail into the message below.
            File.Copy(selectedfilename, TempFileName)
        Catch ex As Exception
            MessageBox.Show("Error in copying or already copied", "Add Cursors")

        End Try
    End Sub

    Private Sub MenuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRegister.Click
        Dim MyFormToLoad As New Registration
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mInternet.Click
        Dim MyFormToLoad As New Myinternet
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mWord.Click
        Dim MyFormToLoad As New Myword
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mSnake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSnake.Click
        Dim MyFormToLoad As New SnakeGame
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' Opens the compiled help file from the program folder, with this form as the owner window
        ' of the help viewer.
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub


    Private Sub mColorBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mColorBook.Click
        Dim MyFormToLoad As New ColorBook
        MyFormToLoad.ShowDialog()
    End Sub


    Private Sub mColorLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mColorLetter.Click
        Dim MyFormToLoad As New ColorAlphabets
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mRomanNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mRomanNum.Click
        Dim MyFormToLoad As New RomanNum
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mColorBite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mColorBite.Click

        Dim MyFormToLoad As New ColorBite
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mWhiteBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mWhiteBoard.Click
        Dim MyFormToLoad As New whiteboard
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mRhymes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mRhymes.Click
        Dim MyFormToLoad As New Rhymes
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub mNaturalSounds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mNaturalSounds.Click
        Dim MyFormToLoad As New Mysounds
        MyFormToLoad.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler and the two generically named ones after it open the VendingMachine, BlockForm
    ''' and TextTwist forms in the same modal way.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Dim MyFormToLoad As New VendingMachine
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim MyFormToLoad As New BlockForm
        MyFormToLoad.ShowDialog()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim MyFormToLoad As New TextTwist
        MyFormToLoad.ShowDialog()
    End Sub
End Class

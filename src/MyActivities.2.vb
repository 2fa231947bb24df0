Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Management
Imports microsoft.win32
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Globalization
Imports System.Threading
Partial Public Class MyActivities
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the agent character name read from the cookie file, or the default name when the file
    ''' is empty, so the same name can be passed to UnloadAgent at the end of the greeting.
    ''' </summary>
    Private TempMSagent As String

    Private Sub MyActivities_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub
    ''' <summary>
    ''' Runs once before the form is shown. It first checks the stored key/value pair against a
    ''' number derived from the machine identifier. It then plays the agent greeting and, only when
    ''' that check failed, applies the 30-day and 45-launch trial limits. The agent and trial steps
    ''' share one Try, so a failure anywhere in them ends in the agent message and the form closing.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mac As String
        ' These Long accumulators start at zero and collect character-code sums. x comes from the
        ' stored key, y from the machine identifier, and counter1 from the identifier's first five
        ' characters.
        Dim x, y, counter1 As Long
        ' PassOK ends up True only when the stored value does not match, and it is what selects
        ' the trial branch further down.
        Dim PassOK As Boolean
        Dim fs As FileStream
        Dim fss As FileStream
        Dim pos As Integer
        Dim keys, value As String
        Dim Char1 As Char
        Dim Lreader As StreamReader
        Dim reader As StreamReader
        Dim cookieLine As String
        Dim length1 As Int32 = Screen.PrimaryScreen.Bounds.Width
        Dim length As Int32 = Screen.PrimaryScreen.Bounds.Height
        Me.Icon = New Icon(System.Windows.Forms.Application.StartupPath + "\System Files\logo.ico")
        PassOK = False
        ' OpenOrCreate creates the file empty when it is absent, rather than failing to open it.
        fs = New FileStream(Application.StartupPath + "\ProductInfo.dat", FileMode.OpenOrCreate)
        Lreader = New StreamReader(fs)
        Lreader.BaseStream.Seek(0, SeekOrigin.Begin)
        ' lng is derived from the same sums as q below. It becomes the base of the launch counter
        ' kept in the registry.
        Dim lng As Long
        ' Each line is split at its first comma into keys and value. Both are overwritten on every
        ' pass, so only the last line's pair reaches the checks below. For example, a last line of
        ' ABC,123 leaves keys = ABC and value = 123. Every line must contain a comma, because
        ' IndexOf returns -1 otherwise and Substring(0, -1) throws.
        Do While Lreader.Peek() <> -1
            Dim wline As String
            wline = Lreader.ReadLine()
            pos = wline.IndexOf(",")
            keys = wline.Substring(0, pos)
            value = wline.Substring(pos + 1)
        Loop
        fs.Close()
        Lreader.Close()
        ' The identifier string is only used through character-code sums, so two identifiers with
        ' the same characters in a different order give the same y.
        mac = MyFunctions.GenUserID().ToString
        ' Sums the character codes of the stored key. For example, AB gives 65 + 66 = 131.
        For pos = 0 To keys.Length - 1
            Char1 = keys.Chars(pos)
            x = x + Asc(Char1)
        Next
        ' Sums the character codes of the whole identifier string.
        For pos = 0 To mac.Length - 1
            Char1 = mac.Chars(pos)
            y = y + Asc(Char1)
        Next
        ' Adds the codes of the first five identifier characters only. The identifier must
        ' therefore be at least five characters long, or Chars(pos) throws.
        For pos = 0 To 4
            Char1 = mac.Chars(pos)
            counter1 = counter1 + Asc(Char1)
        Next
        ' The / operator gives a Double, and CLng rounds it to the nearest whole number, with
        ' halves going to the even neighbour. Because the two multipliers differ by one, lng
        ' exceeds q by the ratio x*y/counter1. Example: x=300, y=600, counter1=250 gives a ratio
        ' of 720, so q=4964713920 and lng=4964714640.
        Dim q As Long = CLng((((x * y) / counter1) * 6895436))
        lng = CLng((((x * y) / counter1) * 6895437))
        ' With Option Strict Off, the String value is converted to a number for this comparison,
        ' so the stored value must be numeric text. A match enables the full menu and skips the
        ' trial branch.
        If q = value Then 'Registration key and system ID matched
            ' Registered path: the tabs are enabled, the Registration menu is disabled, and PassOK
            ' stays False.
            TabControl1.Enabled = True
            PassOK = False
            RegistrationToolStripMenuItem.Enabled = False
        Else
            ' Unregistered path: the tabs stay disabled until the trial checks below pass.
            TabControl1.Enabled = False
            RegistrationToolStripMenuItem.Enabled = True
            PassOK = True
        End If
        'initialize MS agent
        fss = New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        ' Only the first line of the cookie file is used, and it names the agent character to
        ' load.
        reader = New StreamReader(fss)
        Try
            reader.BaseStream.Seek(0, SeekOrigin.Begin)
            ' ReadLine returns Nothing when the file was just created empty by OpenOrCreate. That
            ' case falls to the default name two lines down.
            cookieLine = reader.ReadLine
            ' The stream is closed before the agent is loaded, so the file is not held open during
            ' the long greeting.
            fss.Close()
            reader.Close()
            TempMSagent = cookieLine
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.MoveAgent(700, 450)
            ' Thread.Sleep blocks the UI thread, and the form is not shown until Load returns. The
            ' greeting therefore plays before the window appears: 15 seconds before the trial
            ' branch, and 25 seconds in all on the registered path.
            Thread.Sleep(5000)
            CtlAgent.playAgent("Announce")
            CtlAgent.speakAgent("Welcome to Digital School")
            Thread.Sleep(10000)
            ' Trial branch, reached only when the registration comparison failed.
            If PassOK Then
                'Check for upgrade and evaluation period
                Dim FileName As String = Application.StartupPath + "\Evtelor.exe"
                Dim date1 As Date
                Dim strDate As String
                Dim dtEvaluation As Date
                Dim Eval_ok As Boolean
                Dim tspEvaluation As TimeSpan
                Dim intDays As Integer
                Dim strmin As Long
                Dim objTrial As Simple3Des
                ' The creation time of Evtelor.exe in the startup folder marks the start of the
                ' evaluation period.
                date1 = DateTime.Parse(File.GetCreationTime(FileName))
                ' Formatting today's date as a short date and parsing it back drops the time of
                ' day, so the day count is measured from midnight today.
                strDate = Format(Now, "short Date")
                dtEvaluation = DateTime.Parse(strDate)
                tspEvaluation = dtEvaluation.Subtract(date1)
                ' Days counts whole days only. For example, a file created at 18:00 and checked 30
                ' calendar days later is 29 days 6 hours old, so Days is 29.
                intDays = tspEvaluation.Days
                Eval_ok = True
                ' Thirty whole days still passes; a 31st day fails. A failure here is only
                ' recorded, so the launch counter below is still incremented.
                If intDays > 30 Then
                    MessageBox.Show("30 days evaluation Period expired")
                    Eval_ok = False
                End If
                'Check No. of trail
                objTrial = New Simple3Des
                Dim strRegKeyvalue As String
                Dim strregkey As String
                ' GetValue returns the supplied default, Nothing, when the value is absent. The
                ' stored text is the encrypted form of the launch counter.
                strRegKeyvalue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TestKey99", "TestValue", Nothing)
                If strRegKeyvalue <> Nothing Then
                    strmin = Convert.ToInt64(objTrial.DecryptData(strRegKeyvalue))
                Else
                    strmin = 0
                End If
                ' A missing value, or a counter that decrypts to zero, is seeded with this
                ' machine's lng. The counter then starts from a base tied to the same sums as the
                ' registration check.
                If strmin = 0 Then
                    My.Computer.Registry.CurrentUser.CreateSubKey("TestKey99")
                    strregkey = objTrial.EncryptData(lng.ToString)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TestKey99", _
                    "TestValue", strregkey)
                End If
                'Readthe Value for the processing
                strRegKeyvalue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TestKey99", "TestValue", Nothing)
                strmin = Convert.ToInt64(objTrial.DecryptData(strRegKeyvalue))
                ' Every trial launch adds one and writes the counter back encrypted, before the
                ' limit is tested.
                strmin = strmin + 1
                strregkey = objTrial.EncryptData(strmin.ToString)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TestKey99", _
                       "TestValue", strregkey)
                ' With the counter seeded at lng, the first launch gives strmin - lng = 1. The
                ' 45th launch gives 45 and passes; the 46th gives 46 and fails.
                If (strmin - lng) > 45 Then
                    MessageBox.Show("No. of trial exceeded.  Maximum 45 trial allowed")
                    Eval_ok = False
                End If
                ' A negative difference means the stored counter is below this machine's lng, for
                ' example a counter seeded from different sums. It is treated the same as
                ' exceeding the limit.
                If (strmin - lng) < 0 Then
                    MessageBox.Show("No. of trial exceeded.  Maximum 45 trial allowed")
                    Eval_ok = False
                End If
                ' Registration is shown modally, then the form closes and Load returns. The
                ' closing greeting and UnloadAgent are not reached on this path.
                If Eval_ok = False Then
                    Dim evalregister As Registration
                    evalregister = New Registration
                    evalregister.ShowDialog()
                    Me.Close()
                    Return
                End If
                ' Both trial limits passed: the tabs open and the Registration menu stays
                ' available. The Return skips the closing greeting, so only the registered path
                ' reaches it.
                TabControl1.Enabled = True
                RegistrationToolStripMenuItem.Enabled = True
                Return
            End If
            ' Reached only on the registered path. The agent speaks, waits ten more seconds, and
            ' is unloaded by the name kept in TempMSagent.
            CtlAgent.speakAgent("Lets have fun together")
            Thread.Sleep(10000)
            CtlAgent.UnloadAgent(TempMSagent)
        Catch ex As Exception
            ' Any exception raised inside the Try shows this message and closes the form. That
            ' includes failures in the cookie file, the agent, the registry, or decryption, not
            ' just a missing agent.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each click builds a new LearnAlphabets and shows it modally. This form waits until it
    ''' closes, and no state carries from one opening to the next.
    ''' </summary>
    Private Sub MLearnAlphabets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim learnalp As New LearnAlphabets
        learnalp.ShowDialog()
    End Sub

    ''' <summary>
    ''' A new CatchAlphabets instance is created per click, so any progress inside it is lost once
    ''' the dialog closes.
    ''' </summary>
    Private Sub MCatchAlphabets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim catchalp As New CatchAlphabets
        catchalp.ShowDialog()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks this menu form until the Clock dialog is dismissed.
    ''' </summary>
    Private Sub MClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dlg As New Clock
        dlg.ShowDialog()

    End Sub

    Private Sub MIdentifyLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim idalp As New IdentifyAlphabets
        idalp.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Spellwords modally. SpellWordsToolStripMenuItem_Click opens the same form class, so
    ''' behaviour changes belong in that form, not here.
    ''' </summary>
    Private Sub MSpellWords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim spellword As New Spellwords
        spellword.ShowDialog()
    End Sub

    Private Sub mMissingLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim missingalp As New MissingLetters
        missingalp.ShowDialog()
    End Sub

    Private Sub mLearnWords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim learnword As New LearnWords
        learnword.ShowDialog()
    End Sub

    ''' <summary>
    ''' MyNumbers is also opened from MyFirstNumbersToolStripMenuItem, ToolStripMenuItem7 and
    ''' ToolStripMenuItem36. Each entry point has its own handler.
    ''' </summary>
    Private Sub mLearnNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MyNumber As New MyNumbers
        MyNumber.ShowDialog()
    End Sub

    Private Sub mIdentifyNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim identifynumber As New IdentifyNumbers
        identifynumber.ShowDialog()
    End Sub

    Private Sub mCatchNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim catchnumber As New CatchNumbers
        catchnumber.ShowDialog()
    End Sub

    Private Sub mCounting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim numbercount As New numcounting
        numbercount.ShowDialog()
    End Sub

    Private Sub mColorPaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colorpp As New ColorPaper
        colorpp.ShowDialog()
    End Sub

    Private Sub mPaintBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim paintbk As New PaintBook
        paintbk.ShowDialog()
    End Sub

    Private Sub mPuzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim puzzle As New Puzzles
        puzzle.ShowDialog()
    End Sub

    Private Sub mScramableNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim scrambalenumbers As New ScrambleNumbers
        scrambalenumbers.ShowDialog()
    End Sub

    Private Sub mSpellNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim spellnum As New SpellNumbers
        spellnum.ShowDialog()
    End Sub

    Private Sub mMissingNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim missingnum As New MissingNumbers
        missingnum.ShowDialog()
    End Sub

    Private Sub mMemorySkills_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mskills As New MemorySkill
        mskills.ShowDialog()
    End Sub

    Private Sub mCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim accalendar As New Calendar
        accalendar.ShowDialog()
    End Sub

    Private Sub mNumberAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim addnumber As New NumbersAdd
        addnumber.ShowDialog()
    End Sub

    ''' <summary>
    ''' One of the few handlers here wired with a Handles clause, so clicking mDictionary opens a
    ''' fresh Dictionary form modally.
    ''' </summary>
    Private Sub mDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDictionary.Click
        Dim dict As New Dictionary
        dict.ShowDialog()
    End Sub

    Private Sub mPhotoalbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim album As New photoalbum
        album.ShowDialog()
    End Sub

    Private Sub mCalcAge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim age As New CalcAge
        age.ShowDialog()
    End Sub

    Private Sub MNum2words_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim numandwords As New Numtowords
        numandwords.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs after the form has already closed, through the Closed event.
    ''' </summary>
    Private Sub MainMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Me.Close()
    End Sub

    Private Sub mNumberSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim subnumber As New NumbersSub
        subnumber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lets the user pick an agent file, checks that it loads and unloads under its derived name,
    ''' then copies it into the MSAgents folder under the startup path.
    ''' AddAgentsToolStripMenuItem_Click and ToolStripMenuItem27_Click repeat these steps, so a
    ''' change to validation or the destination must be made in all three.
    ''' </summary>
    Private Sub mCopyAgents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim NewAgentName, NewAgentpicName, AgentName As String
        Dim LastSlash As Integer
        Dim myAgentForm As New MyAgentFunctions
        Dim myAgents As New AddAgents
        ' Cancel does nothing; any other dialog result goes on to read the chosen names.
        If myAgents.ShowDialog() = DialogResult.Cancel Then
        Else
            NewAgentName = myAgents.NewFileName
            NewAgentpicName = myAgents.NewPicName
            ' The agent name is the text after the last backslash, minus its last four characters.
            ' For example, C:\agents\Genie.acs gives Genie.acs and then Genie. With no backslash,
            ' LastIndexOf returns -1 and the whole string is kept. The name must be at least four
            ' characters long, or Substring throws.
            LastSlash = NewAgentpicName.LastIndexOf("\")
            AgentName = NewAgentpicName.Substring(LastSlash + 1)
            AgentName = AgentName.Substring(0, AgentName.Length - 4)
            Try
                ' The load and unload act only as a test. Failure shows a message and leaves
                ' before anything is copied.
                myAgentForm.loadAgent(AgentName)
                myAgentForm.UnloadAgent(AgentName)
            Catch ex As Exception
                MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
                Exit Sub
            End Try
            Try
                Dim newcopy As String
                ' The destination file name is NewAgentpicName as returned by the dialog, not the
                ' shortened agent name used in the test.
                newcopy = Application.StartupPath + "\MSAgents\" + NewAgentpicName
                ' This File.Copy overload does not overwrite, so copying onto an existing file
                ' throws and reaches the message below.
                File.Copy(NewAgentName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or agent already copies", "Add Agents")
            End Try
        End If
    End Sub

    Private Sub mVideoList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myvlist As New MyVideoList
        myvlist.ShowDialog()
    End Sub

    Private Sub mAudioList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myalist As New MyAudioList
        myalist.ShowDialog()
    End Sub

    Private Sub mMathtable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mathmatics As New MathTables
        mathmatics.ShowDialog()
    End Sub

    Private Sub mMathMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mathmultiplication As New MathMulti
        mathmultiplication.ShowDialog()
    End Sub

    Private Sub mAddressBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddressBook.Click
        Dim addressbook As New MyAddressBook
        addressbook.ShowDialog()
    End Sub

    Private Sub mBirthdayList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBirthdayList.Click
        Dim brithdaylist As New BirthDays
        brithdaylist.ShowDialog()
    End Sub

    Private Sub mWorldAround_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim worldaroundfrm As New WorldAround
        worldaroundfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as the agent copy, but for cursor files. The file is checked by constructing a
    ''' Cursor, then copied into the MyCursors folder.
    ''' </summary>
    Private Sub mCopyCur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewCurName, NewCurpicName As String
        Dim newcopy As String
        Dim myCurs As New AddCursors
        If myCurs.ShowDialog() = DialogResult.Cancel Then
        Else
            NewCurName = myCurs.NewFileName
            NewCurpicName = myCurs.NewPicName
            Try
                ' Constructing a Cursor from the file throws when it cannot be read as a cursor.
                ' That exception is the validity check; the object itself is not used afterwards.
                Dim testCursor As New Cursor(NewCurName)
            Catch ex As Exception
                MessageBox.Show("Invalid Cursor", "Add Cursors")
                Exit Sub
            End Try
            Try
                ' The destination name comes from NewPicName, and an existing file of that name
                ' makes the copy fail.
                newcopy = Application.StartupPath + "\MyCursors\" + NewCurpicName
                File.Copy(NewCurName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or already copied", "Add Cursors")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens Registration modally. Load opens the same form when a trial limit fails.
    ''' </summary>
    Private Sub MenuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myregd As New Registration
        myregd.ShowDialog()
    End Sub

    Private Sub mInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myinternetfrm As New Myinternet
        myinternetfrm.ShowDialog()
    End Sub

    Private Sub mWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mywordfrm As New Myword
        mywordfrm.ShowDialog()
    End Sub

    Private Sub mSnake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myword As New SnakeGame
        myword.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the compiled help file from the startup folder with this form as its parent.
    ''' HelpToolStripMenuItem_Click and HelpToolStripMenuItem1_Click open the same file.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub mColorBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colorbk As New ColorBook
        colorbk.ShowDialog()
    End Sub

    Private Sub mColorLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colorletter As New ColorAlphabets
        colorletter.ShowDialog()
    End Sub

    Private Sub mRomanNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim romannumfrm As New RomanNum
        romannumfrm.ShowDialog()
    End Sub

    Private Sub mColorBite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colorbt As New ColorBite
        colorbt.ShowDialog()
    End Sub

    Private Sub mWhiteBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim whitebd As New whiteboard
        whitebd.ShowDialog()
    End Sub

    Private Sub mRhymes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rhyme As New Rhymes
        rhyme.ShowDialog()
    End Sub

    Private Sub mNaturalSounds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mysnd As New Mysounds
        mysnd.ShowDialog()
    End Sub

    ''' <summary>
    ''' MenuItem1 opens VendingMachine. The generic name gives no hint of which game a menu entry
    ''' opens, so check here before renaming it.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myvending As New VendingMachine
        myvending.ShowDialog()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myblock As New BlockForm
        myblock.ShowDialog()
    End Sub

    ''' <summary>
    ''' Despite the local name myblock, this opens TextTwist, not BlockForm.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myblock As New TextTwist
        myblock.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired with Handles, as are the ToolStripMenuItem2 and ToolStripMenuItem30 handlers below.
    ''' All three open LearnAlphabets from different menus.
    ''' </summary>
    Private Sub LearnAlpahbetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LearnAlpahbetsToolStripMenuItem.Click
        Dim learnalp As New LearnAlphabets
        learnalp.ShowDialog()
    End Sub

    Private Sub CatchAlphabetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatchAlphabetsToolStripMenuItem.Click
        Dim catchalp As New CatchAlphabets
        catchalp.ShowDialog()
    End Sub

    ''' <summary>
    ''' ColorAlphabets is also opened by mColorLetter_Click, ToolStripMenuItem4 and
    ''' ToolStripMenuItem32. Each is a separate handler with identical behaviour.
    ''' </summary>
    Private Sub ColoredAlphabetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColoredAlphabetsToolStripMenuItem.Click
        Dim alpcolor As New ColorAlphabets
        alpcolor.ShowDialog()
    End Sub

    Private Sub IdentifyAlphabetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentifyAlphabetsToolStripMenuItem.Click
        Dim idalp As New IdentifyAlphabets
        idalp.ShowDialog()
    End Sub

    Private Sub MyFirstNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyFirstNumbersToolStripMenuItem.Click
        Dim MyNumber As New MyNumbers
        MyNumber.ShowDialog()
    End Sub

    Private Sub CatchNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatchNumbersToolStripMenuItem.Click
        Dim catchnumber As New CatchNumbers
        catchnumber.ShowDialog()
    End Sub

    Private Sub IdentifyNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentifyNumbersToolStripMenuItem.Click
        Dim identifynumber As New IdentifyNumbers
        identifynumber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens numcounting, the same form as mCounting_Click and ToolStripMenuItem10 and
    ''' ToolStripMenuItem39.
    ''' </summary>
    Private Sub CountingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountingToolStripMenuItem.Click
        Dim numbercount As New numcounting
        numbercount.ShowDialog()
    End Sub
    Private Sub LearnWordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LearnWordsToolStripMenuItem.Click
        Dim learnword As New LearnWords
        learnword.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a new whiteboard each time, so drawing from an earlier opening is not kept by this
    ''' form.
    ''' </summary>
    Private Sub WhiteBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhiteBoardToolStripMenuItem.Click
        Dim whitebd As New whiteboard
        whitebd.ShowDialog()
    End Sub

    Private Sub ColorBitesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBitesToolStripMenuItem.Click
        Dim colorbt As New ColorBite
        colorbt.ShowDialog()
    End Sub

    Private Sub ColorBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBookToolStripMenuItem.Click
        Dim colorbk As New ColorBook
        colorbk.ShowDialog()
    End Sub

    Private Sub PaintBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaintBookToolStripMenuItem.Click
        Dim paintbk As New PaintBook
        paintbk.ShowDialog()
    End Sub

    Private Sub MemoryTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryTestToolStripMenuItem.Click
        Dim mskills As New MemorySkill
        mskills.ShowDialog()
    End Sub

    ''' <summary>
    ''' MyVideoList and MyAudioList are each reachable from three menu entries in this class.
    ''' </summary>
    Private Sub MyVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyVideoToolStripMenuItem.Click
        Dim myvlist As New MyVideoList
        myvlist.ShowDialog()
    End Sub

    Private Sub MyAudioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAudioToolStripMenuItem.Click
        Dim myalist As New MyAudioList
        myalist.ShowDialog()
    End Sub

    Private Sub WorldAroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorldAroundToolStripMenuItem.Click
        Dim worldaroundfrm As New WorldAround
        worldaroundfrm.ShowDialog()
    End Sub

    Private Sub NurseryRhymesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NurseryRhymesToolStripMenuItem.Click
        Dim rhyme As New Rhymes
        rhyme.ShowDialog()
    End Sub

    Private Sub NaturalSoundsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaturalSoundsToolStripMenuItem.Click
        Dim mysnd As New Mysounds
        mysnd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps as mCopyAgents_Click: derive the agent name from the chosen file, test that it
    ''' loads, then copy it into MSAgents without overwriting.
    ''' </summary>
    Private Sub AddAgentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAgentsToolStripMenuItem.Click
        Dim NewAgentName, NewAgentpicName, AgentName As String
        Dim LastSlash As Integer
        Dim myAgentForm As New MyAgentFunctions
        Dim myAgents As New AddAgents
        If myAgents.ShowDialog() = DialogResult.Cancel Then
        Else
            NewAgentName = myAgents.NewFileName
            NewAgentpicName = myAgents.NewPicName
            LastSlash = NewAgentpicName.LastIndexOf("\")
            AgentName = NewAgentpicName.Substring(LastSlash + 1)
            ' Removes the last four characters of the file name, assumed to be the extension, so
            ' the remaining text is what the loader is asked to load.
            AgentName = AgentName.Substring(0, AgentName.Length - 4)
            Try
                myAgentForm.loadAgent(AgentName)
                myAgentForm.UnloadAgent(AgentName)
            Catch ex As Exception
                MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
                Exit Sub
            End Try
            Try
                Dim newcopy As String
                newcopy = Application.StartupPath + "\MSAgents\" + NewAgentpicName
                ' Fails when the destination already exists or the source cannot be read. Either
                ' case lands in the single message below.
                File.Copy(NewAgentName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or agent already copies", "Add Agents")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as mCopyCur_Click: validate by constructing a Cursor, then copy into MyCursors.
    ''' </summary>
    Private Sub AddCursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCursorsToolStripMenuItem.Click
        Dim NewCurName, NewCurpicName As String
        Dim newcopy As String
        Dim myCurs As New AddCursors
        If myCurs.ShowDialog() = DialogResult.Cancel Then
        Else
            NewCurName = myCurs.NewFileName
            NewCurpicName = myCurs.NewPicName
            Try
                ' Only the constructor's success matters here. The instance is discarded once
                ' validation passes.
                Dim testCursor As New Cursor(NewCurName)
            Catch ex As Exception
                MessageBox.Show("Invalid Cursor", "Add Cursors")
                Exit Sub
            End Try
            Try
                newcopy = Application.StartupPath + "\MyCursors\" + NewCurpicName
                File.Copy(NewCurName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or already copied", "Add Cursors")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Numbered menu items from here onward duplicate the named entries above. Each opens the same
    ''' form class as its named counterpart.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim learnalp As New LearnAlphabets
        learnalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim catchalp As New CatchAlphabets
        catchalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim alpcolor As New ColorAlphabets
        alpcolor.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim idalp As New IdentifyAlphabets
        idalp.ShowDialog()
    End Sub

    Private Sub MissingLettersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MissingLettersToolStripMenuItem.Click
        Dim missingalp As New MissingLetters
        missingalp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Dim MyNumber As New MyNumbers
        MyNumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim catchnumber As New CatchNumbers
        catchnumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim identifynumber As New IdentifyNumbers
        identifynumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Dim numbercount As New numcounting
        numbercount.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens MissingNumbers, the same form as mMissingNumbers_Click and ToolStripMenuItem40.
    ''' </summary>
    Private Sub MissingNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MissingNumbersToolStripMenuItem.Click
        Dim missingnum As New MissingNumbers
        missingnum.ShowDialog()
    End Sub

    Private Sub SpellNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpellNumbersToolStripMenuItem.Click
        Dim spellnum As New SpellNumbers
        spellnum.ShowDialog()
    End Sub

    Private Sub AdditionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionsToolStripMenuItem.Click
        Dim addnumber As New NumbersAdd
        addnumber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens NumbersSub, the same form as mNumberSub_Click and ToolStripMenuItem44.
    ''' </summary>
    Private Sub SubstractionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubstractionsToolStripMenuItem.Click
        Dim subnumber As New NumbersSub
        subnumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim learnword As New LearnWords
        learnword.ShowDialog()
    End Sub

    Private Sub SpellWordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpellWordsToolStripMenuItem.Click
        Dim spellword As New Spellwords
        spellword.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Dim whitebd As New whiteboard
        whitebd.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Dim colorbt As New ColorBite
        colorbt.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Dim colorbk As New ColorBook
        colorbk.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Dim paintbk As New PaintBook
        paintbk.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Puzzles, the same form as mPuzzle_Click.
    ''' </summary>
    Private Sub PuzzlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PuzzlesToolStripMenuItem.Click
        Dim puzzle As New Puzzles
        puzzle.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Dim mskills As New MemorySkill
        mskills.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Dim myvlist As New MyVideoList
        myvlist.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Dim myalist As New MyAudioList
        myalist.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Dim worldaroundfrm As New WorldAround
        worldaroundfrm.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Dim rhyme As New Rhymes
        rhyme.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Dim mysnd As New Mysounds
        mysnd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of the add-agent sequence. The name derivation, test load and non-overwriting
    ''' copy here must stay in step with the other two.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Dim NewAgentName, NewAgentpicName, AgentName As String
        Dim LastSlash As Integer
        Dim myAgentForm As New MyAgentFunctions
        Dim myAgents As New AddAgents
        If myAgents.ShowDialog() = DialogResult.Cancel Then
        Else
            NewAgentName = myAgents.NewFileName
            NewAgentpicName = myAgents.NewPicName
            ' Everything after the last backslash is kept and the final four characters are
            ' dropped to form the agent name.
            LastSlash = NewAgentpicName.LastIndexOf("\")
            AgentName = NewAgentpicName.Substring(LastSlash + 1)
            AgentName = AgentName.Substring(0, AgentName.Length - 4)
            Try
                myAgentForm.loadAgent(AgentName)
                myAgentForm.UnloadAgent(AgentName)
            Catch ex As Exception
                MessageBox.Show("Invalid agent/ not setup properly/not able to support all fucntions", "Add Agents")
                Exit Sub
            End Try
            Try
                Dim newcopy As String
                newcopy = Application.StartupPath + "\MSAgents\" + NewAgentpicName
                File.Copy(NewAgentName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or agent already copies", "Add Agents")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the add-cursor sequence, with the same validation and destination folder as
    ''' the other two.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Dim NewCurName, NewCurpicName As String
        Dim newcopy As String
        Dim myCurs As New AddCursors
        If myCurs.ShowDialog() = DialogResult.Cancel Then
        Else
            NewCurName = myCurs.NewFileName
            NewCurpicName = myCurs.NewPicName
            Try
                Dim testCursor As New Cursor(NewCurName)
            Catch ex As Exception
                MessageBox.Show("Invalid Cursor", "Add Cursors")
                Exit Sub
            End Try
            Try
                newcopy = Application.StartupPath + "\MyCursors\" + NewCurpicName
                File.Copy(NewCurName, newcopy)
            Catch ex As Exception
                MessageBox.Show("Error in copying or already copied", "Add Cursors")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Another entry point to the same help file.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' From here to the end of the class, each handler is wired by Handles and opens a fresh modal
    ''' copy of an alphabet, number or arithmetic form already reachable from the menus above.
    ''' </summary>
    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Dim learnalp As New LearnAlphabets
        learnalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Dim catchalp As New CatchAlphabets
        catchalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Dim alpcolor As New ColorAlphabets
        alpcolor.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Dim idalp As New IdentifyAlphabets
        idalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Dim missingalp As New MissingLetters
        missingalp.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Dim MyNumber As New MyNumbers
        MyNumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Dim catchnumber As New CatchNumbers
        catchnumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Dim identifynumber As New IdentifyNumbers
        identifynumber.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        Dim numbercount As New numcounting
        numbercount.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Dim missingnum As New MissingNumbers
        missingnum.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        Dim spellnum As New SpellNumbers
        spellnum.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens NumbersAdd, as do mNumberAdd_Click and AdditionsToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Dim addnumber As New NumbersAdd
        addnumber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens NumbersSub, matching SubstractionsToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        Dim subnumber As New NumbersSub
        subnumber.ShowDialog()
    End Sub

End Class

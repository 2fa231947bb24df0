<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MnuAlphabet = New System.Windows.Forms.MenuItem()
        Me.MLearnAlphabets = New System.Windows.Forms.MenuItem()
        Me.mColorLetter = New System.Windows.Forms.MenuItem()
        Me.MCatchAlphabets = New System.Windows.Forms.MenuItem()
        Me.MIdentifyLetters = New System.Windows.Forms.MenuItem()
        Me.mMissingLetters = New System.Windows.Forms.MenuItem()
        Me.mLearnWords = New System.Windows.Forms.MenuItem()
        Me.MSpellWords = New System.Windows.Forms.MenuItem()
        Me.MnuNumber = New System.Windows.Forms.MenuItem()
        Me.mLearnNumbers = New System.Windows.Forms.MenuItem()
        Me.mCatchNumbers = New System.Windows.Forms.MenuItem()
        Me.mIdentifyNumbers = New System.Windows.Forms.MenuItem()
        Me.mCounting = New System.Windows.Forms.MenuItem()
        Me.mMissingNumbers = New System.Windows.Forms.MenuItem()
        Me.MNum2words = New System.Windows.Forms.MenuItem()
        Me.mSpellNumbers = New System.Windows.Forms.MenuItem()
        Me.mNumberAdd = New System.Windows.Forms.MenuItem()
        Me.mNumberSub = New System.Windows.Forms.MenuItem()
        Me.mMathMulti = New System.Windows.Forms.MenuItem()
        Me.mMathtable = New System.Windows.Forms.MenuItem()
        Me.mRomanNum = New System.Windows.Forms.MenuItem()
        Me.MnuColor = New System.Windows.Forms.MenuItem()
        Me.mWhiteBoard = New System.Windows.Forms.MenuItem()
        Me.mColorBite = New System.Windows.Forms.MenuItem()
        Me.mColorBook = New System.Windows.Forms.MenuItem()
        Me.mPaintBook = New System.Windows.Forms.MenuItem()
        Me.mColorPaper = New System.Windows.Forms.MenuItem()
        Me.MnuGame = New System.Windows.Forms.MenuItem()
        Me.mTikTacToe = New System.Windows.Forms.MenuItem()
        Me.mSnake = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MnuTime = New System.Windows.Forms.MenuItem()
        Me.MClock = New System.Windows.Forms.MenuItem()
        Me.mCalendar = New System.Windows.Forms.MenuItem()
        Me.Mnuanalytical = New System.Windows.Forms.MenuItem()
        Me.mPuzzle = New System.Windows.Forms.MenuItem()
        Me.mScramableNumbers = New System.Windows.Forms.MenuItem()
        Me.mMemorySkills = New System.Windows.Forms.MenuItem()
        Me.mCalcAge = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.Mnuworld = New System.Windows.Forms.MenuItem()
        Me.mRhymes = New System.Windows.Forms.MenuItem()
        Me.mWorldAround = New System.Windows.Forms.MenuItem()
        Me.mNaturalSounds = New System.Windows.Forms.MenuItem()
        Me.mDictionary = New System.Windows.Forms.MenuItem()
        Me.mPhotoalbum = New System.Windows.Forms.MenuItem()
        Me.mVideoList = New System.Windows.Forms.MenuItem()
        Me.mAudioList = New System.Windows.Forms.MenuItem()
        Me.mAddressBook = New System.Windows.Forms.MenuItem()
        Me.mBirthdayList = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuComputer = New System.Windows.Forms.MenuItem()
        Me.mInternet = New System.Windows.Forms.MenuItem()
        Me.mExplorer = New System.Windows.Forms.MenuItem()
        Me.mWord = New System.Windows.Forms.MenuItem()
        Me.MnuSetting = New System.Windows.Forms.MenuItem()
        Me.mCopyAgents = New System.Windows.Forms.MenuItem()
        Me.mCopyCur = New System.Windows.Forms.MenuItem()
        Me.MnuHelp = New System.Windows.Forms.MenuItem()
        Me.MnuRegister = New System.Windows.Forms.MenuItem()
        Me.MenuRegister = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuAlphabet, Me.MnuNumber, Me.MnuColor, Me.MnuGame, Me.MnuTime, Me.Mnuanalytical, Me.Mnuworld, Me.MenuComputer, Me.MnuSetting, Me.MnuHelp, Me.MnuRegister})
        '
        'MnuAlphabet
        '
        Me.MnuAlphabet.Enabled = False
        Me.MnuAlphabet.Index = 0
        Me.MnuAlphabet.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MLearnAlphabets, Me.mColorLetter, Me.MCatchAlphabets, Me.MIdentifyLetters, Me.mMissingLetters, Me.mLearnWords, Me.MSpellWords})
        Me.MnuAlphabet.Text = "Alphabets"
        '
        'MLearnAlphabets
        '
        Me.MLearnAlphabets.Index = 0
        Me.MLearnAlphabets.Text = "Learn Alphabets"
        '
        'mColorLetter
        '
        Me.mColorLetter.Index = 1
        Me.mColorLetter.Text = "Colored Alphabets"
        '
        'MCatchAlphabets
        '
        Me.MCatchAlphabets.Index = 2
        Me.MCatchAlphabets.Text = "Catch Alphabets"
        '
        'MIdentifyLetters
        '
        Me.MIdentifyLetters.Index = 3
        Me.MIdentifyLetters.Text = "Identify Alphabets"
        '
        'mMissingLetters
        '
        Me.mMissingLetters.Index = 4
        Me.mMissingLetters.Text = "Missing Letters"
        '
        'mLearnWords
        '
        Me.mLearnWords.Index = 5
        Me.mLearnWords.Text = "Learn Words"
        '
        'MSpellWords
        '
        Me.MSpellWords.Index = 6
        Me.MSpellWords.Text = "Spell Words"
        '
        'MnuNumber
        '
        Me.MnuNumber.Enabled = False
        Me.MnuNumber.Index = 1
        Me.MnuNumber.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mLearnNumbers, Me.mCatchNumbers, Me.mIdentifyNumbers, Me.mCounting, Me.mMissingNumbers, Me.MNum2words, Me.mSpellNumbers, Me.mNumberAdd, Me.mNumberSub, Me.mMathMulti, Me.mMathtable, Me.mRomanNum})
        Me.MnuNumber.Text = "Numbers"
        '
        'mLearnNumbers
        '
        Me.mLearnNumbers.Index = 0
        Me.mLearnNumbers.Text = "Learn Numbers"
        '
        'mCatchNumbers
        '
        Me.mCatchNumbers.Index = 1
        Me.mCatchNumbers.Text = "Catch Numbers"
        '
        'mIdentifyNumbers
        '
        Me.mIdentifyNumbers.Index = 2
        Me.mIdentifyNumbers.Text = "Identify Numbers"
        '
        'mCounting
        '
        Me.mCounting.Index = 3
        Me.mCounting.Text = "Counting"
        '
        'mMissingNumbers
        '
        Me.mMissingNumbers.Index = 4
        Me.mMissingNumbers.Text = "Missing Numbers"
        '
        'MNum2words
        '
        Me.MNum2words.Index = 5
        Me.MNum2words.Text = "Number to Words"
        '
        'mSpellNumbers
        '
        Me.mSpellNumbers.Index = 6
        Me.mSpellNumbers.Text = "Spell Numbers"
        '
        'mNumberAdd
        '
        Me.mNumberAdd.Index = 7
        Me.mNumberAdd.Text = "Addition"
        '
        'mNumberSub
        '
        Me.mNumberSub.Index = 8
        Me.mNumberSub.Text = "Subtraction"
        '
        'mMathMulti
        '
        Me.mMathMulti.Index = 9
        Me.mMathMulti.Text = "Math Multiplication"
        '
        'mMathtable
        '
        Me.mMathtable.Index = 10
        Me.mMathtable.Text = "Math Tables"
        '
        'mRomanNum
        '
        Me.mRomanNum.Index = 11
        Me.mRomanNum.Text = "Roman Numbers"
        '
        'MnuColor
        '
        Me.MnuColor.Enabled = False
        Me.MnuColor.Index = 2
        Me.MnuColor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mWhiteBoard, Me.mColorBite, Me.mColorBook, Me.mPaintBook, Me.mColorPaper})
        Me.MnuColor.Text = "Colors"
        '
        'mWhiteBoard
        '
        Me.mWhiteBoard.Index = 0
        Me.mWhiteBoard.Text = "White Board"
        '
        'mColorBite
        '
        Me.mColorBite.Index = 1
        Me.mColorBite.Text = "Color Bites"
        '
        'mColorBook
        '
        Me.mColorBook.Index = 2
        Me.mColorBook.Text = "Color Book"
        '
        'mPaintBook
        '
        Me.mPaintBook.Index = 3
        Me.mPaintBook.Text = "Paint Book"
        '
        'mColorPaper
        '
        Me.mColorPaper.Index = 4
        Me.mColorPaper.Text = "Drawing Paper"
        '
        'MnuGame
        '
        Me.MnuGame.Enabled = False
        Me.MnuGame.Index = 3
        Me.MnuGame.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mTikTacToe, Me.mSnake, Me.MenuItem2, Me.MenuItem3, Me.MenuItem5})
        Me.MnuGame.Text = "Games"
        '
        'mTikTacToe
        '
        Me.mTikTacToe.Index = 0
        Me.mTikTacToe.Text = "Tik Tac Toe"
        '
        'mSnake
        '
        Me.mSnake.Index = 1
        Me.mSnake.Text = "Snake Game"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "Spiral Tik Tac Toe"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "Moving Blocks"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "Bouncing Ball"
        '
        'MnuTime
        '
        Me.MnuTime.Enabled = False
        Me.MnuTime.Index = 4
        Me.MnuTime.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MClock, Me.mCalendar})
        Me.MnuTime.Text = "Time"
        '
        'MClock
        '
        Me.MClock.Index = 0
        Me.MClock.Text = "Clock"
        '
        'mCalendar
        '
        Me.mCalendar.Index = 1
        Me.mCalendar.Text = "Calendar"
        '
        'Mnuanalytical
        '
        Me.Mnuanalytical.Enabled = False
        Me.Mnuanalytical.Index = 5
        Me.Mnuanalytical.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mPuzzle, Me.mScramableNumbers, Me.mMemorySkills, Me.mCalcAge, Me.MenuItem1, Me.MenuItem4})
        Me.Mnuanalytical.Text = "Analytical"
        '
        'mPuzzle
        '
        Me.mPuzzle.Index = 0
        Me.mPuzzle.Text = "Puzzles"
        '
        'mScramableNumbers
        '
        Me.mScramableNumbers.Index = 1
        Me.mScramableNumbers.Text = "Scramable Numbers"
        '
        'mMemorySkills
        '
        Me.mMemorySkills.Index = 2
        Me.mMemorySkills.Text = "Memory Test"
        '
        'mCalcAge
        '
        Me.mCalcAge.Index = 3
        Me.mCalcAge.Text = "Calulate Age"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Text = "Vending Machine"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 5
        Me.MenuItem4.Text = "Text Twist"
        '
        'Mnuworld
        '
        Me.Mnuworld.Enabled = False
        Me.Mnuworld.Index = 6
        Me.Mnuworld.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mRhymes, Me.mWorldAround, Me.mNaturalSounds, Me.mDictionary, Me.mPhotoalbum, Me.mVideoList, Me.mAudioList, Me.mAddressBook, Me.mBirthdayList, Me.MenuItem6})
        Me.Mnuworld.Text = "My World"
        '
        'mRhymes
        '
        Me.mRhymes.Index = 0
        Me.mRhymes.Text = "Nursery Rhymes"
        '
        'mWorldAround
        '
        Me.mWorldAround.Index = 1
        Me.mWorldAround.Text = "World Around"
        '
        'mNaturalSounds
        '
        Me.mNaturalSounds.Index = 2
        Me.mNaturalSounds.Text = "Natural Sounds"
        '
        'mDictionary
        '
        Me.mDictionary.Index = 3
        Me.mDictionary.Text = "Dictionary"
        '
        'mPhotoalbum
        '
        Me.mPhotoalbum.Index = 4
        Me.mPhotoalbum.Text = "Photo Album"
        '
        'mVideoList
        '
        Me.mVideoList.Index = 5
        Me.mVideoList.Text = "My Video Collection"
        '
        'mAudioList
        '
        Me.mAudioList.Index = 6
        Me.mAudioList.Text = "My Audio Collection"
        '
        'mAddressBook
        '
        Me.mAddressBook.Index = 7
        Me.mAddressBook.Text = "My Address Book"
        '
        'mBirthdayList
        '
        Me.mBirthdayList.Index = 8
        Me.mBirthdayList.Text = "My Friend's Birthday List"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 9
        Me.MenuItem6.Text = "Rains"
        '
        'MenuComputer
        '
        Me.MenuComputer.Enabled = False
        Me.MenuComputer.Index = 7
        Me.MenuComputer.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mInternet, Me.mExplorer, Me.mWord})
        Me.MenuComputer.Text = "Computers"
        '
        'mInternet
        '
        Me.mInternet.Index = 0
        Me.mInternet.Text = "Internet Explorer"
        '
        'mExplorer
        '
        Me.mExplorer.Index = 1
        Me.mExplorer.Text = "Windows File Explorer"
        '
        'mWord
        '
        Me.mWord.Index = 2
        Me.mWord.Text = "Text Editor - Word"
        '
        'MnuSetting
        '
        Me.MnuSetting.Enabled = False
        Me.MnuSetting.Index = 8
        Me.MnuSetting.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mCopyAgents, Me.mCopyCur})
        Me.MnuSetting.Text = "Settings"
        '
        'mCopyAgents
        '
        Me.mCopyAgents.Index = 0
        Me.mCopyAgents.Text = "Copy MS agents"
        '
        'mCopyCur
        '
        Me.mCopyCur.Index = 1
        Me.mCopyCur.Text = "Copy Cursors"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 9
        Me.MnuHelp.Text = "Help"
        '
        'MnuRegister
        '
        Me.MnuRegister.Index = 10
        Me.MnuRegister.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuRegister})
        Me.MnuRegister.Text = "Registration"
        '
        'MenuRegister
        '
        Me.MenuRegister.Index = 0
        Me.MenuRegister.Text = "Register "
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(312, 200)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(240, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(135, 81)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(696, 112)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(59, 85)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(312, 496)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(79, 74)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(784, 216)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(106, 90)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(112, 112)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(88, 93)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(96, 240)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(96, 100)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(800, 472)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(65, 69)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(208, 272)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(85, 143)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(792, 128)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(102, 71)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(456, 88)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(135, 110)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(312, 256)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(167, 208)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(504, 256)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(66, 82)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 12
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(632, 184)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(51, 91)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 13
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(680, 312)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(69, 87)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 14
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(528, 360)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(83, 84)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 15
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(784, 368)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(76, 73)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 16
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(88, 376)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(80, 92)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 17
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(664, 456)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 18
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(152, 456)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(100, 111)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 19
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(480, 464)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(62, 97)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 20
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(964, 604)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 21
        Me.PictureBox22.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(984, 625)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox22)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MainMenu"
        Me.Text = "My Activity List"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MLearnAlphabets As System.Windows.Forms.MenuItem
    Friend WithEvents MCatchAlphabets As System.Windows.Forms.MenuItem
    Friend WithEvents MClock As System.Windows.Forms.MenuItem
    Friend WithEvents MIdentifyLetters As System.Windows.Forms.MenuItem
    Friend WithEvents MSpellWords As System.Windows.Forms.MenuItem
    Friend WithEvents mMissingLetters As System.Windows.Forms.MenuItem
    Friend WithEvents mLearnWords As System.Windows.Forms.MenuItem
    Friend WithEvents mLearnNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mIdentifyNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mCatchNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mCounting As System.Windows.Forms.MenuItem
    Friend WithEvents mColorPaper As System.Windows.Forms.MenuItem
    Friend WithEvents mPaintBook As System.Windows.Forms.MenuItem
    Friend WithEvents mPuzzle As System.Windows.Forms.MenuItem
    Friend WithEvents mScramableNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mTikTacToe As System.Windows.Forms.MenuItem
    Friend WithEvents mSpellNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mMissingNumbers As System.Windows.Forms.MenuItem
    Friend WithEvents mMemorySkills As System.Windows.Forms.MenuItem
    Friend WithEvents mCalendar As System.Windows.Forms.MenuItem
    Friend WithEvents mNumberAdd As System.Windows.Forms.MenuItem
    Friend WithEvents mDictionary As System.Windows.Forms.MenuItem
    Friend WithEvents mPhotoalbum As System.Windows.Forms.MenuItem
    Friend WithEvents mCalcAge As System.Windows.Forms.MenuItem
    Friend WithEvents MNum2words As System.Windows.Forms.MenuItem
    Friend WithEvents mNumberSub As System.Windows.Forms.MenuItem
    Friend WithEvents mCopyAgents As System.Windows.Forms.MenuItem
    Friend WithEvents mVideoList As System.Windows.Forms.MenuItem
    Friend WithEvents mAudioList As System.Windows.Forms.MenuItem
    Friend WithEvents mMathtable As System.Windows.Forms.MenuItem
    Friend WithEvents mMathMulti As System.Windows.Forms.MenuItem
    Friend WithEvents mAddressBook As System.Windows.Forms.MenuItem
    Friend WithEvents mBirthdayList As System.Windows.Forms.MenuItem
    Friend WithEvents mWorldAround As System.Windows.Forms.MenuItem
    Friend WithEvents mCopyCur As System.Windows.Forms.MenuItem
    Friend WithEvents MenuRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MnuAlphabet As System.Windows.Forms.MenuItem
    Friend WithEvents MnuNumber As System.Windows.Forms.MenuItem
    Friend WithEvents MnuColor As System.Windows.Forms.MenuItem
    Friend WithEvents MnuGame As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuworld As System.Windows.Forms.MenuItem
    Friend WithEvents MnuTime As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuanalytical As System.Windows.Forms.MenuItem
    Friend WithEvents MnuSetting As System.Windows.Forms.MenuItem
    Friend WithEvents MnuRegister As System.Windows.Forms.MenuItem
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mInternet As System.Windows.Forms.MenuItem
    Friend WithEvents mExplorer As System.Windows.Forms.MenuItem
    Friend WithEvents mWord As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mSnake As System.Windows.Forms.MenuItem
    Friend WithEvents MenuComputer As System.Windows.Forms.MenuItem
    Friend WithEvents mColorBook As System.Windows.Forms.MenuItem
    Friend WithEvents mColorLetter As System.Windows.Forms.MenuItem
    Friend WithEvents mRomanNum As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents mColorBite As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents mWhiteBoard As System.Windows.Forms.MenuItem
    Friend WithEvents mRhymes As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mNaturalSounds As System.Windows.Forms.MenuItem
End Class

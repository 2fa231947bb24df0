' Shows one picture, label and sound file at a time from a chosen category, and plays that sound
' through the multimedia control on demand, with a speaking character that voices labels and
' messages. Load runs Init to read the saved character and cursor names, greets, then shows the
' first animal. The category radio buttons and the next and previous buttons set SoundType,
' SoundNo and NumberofSounds before each call to GetNextSound, which stores the chosen file in
' PicSound for the sound button and picture click. The music menu and its toolbar twin load any
' file into the same control and use the menu's text as their shared on/off state.
Imports System.IO
Public Class Mysounds

    ''' <summary>
    ''' Selects which Select Case block in GetNextSound runs; General has no block there, so while
    ''' it is current no picture, label or file name changes.
    ''' </summary>
    Enum SoundOptions
        Animals
        Birds
        Nature
        Transport
        General
    End Enum

    ''' <summary>
    ''' Category whose list GetNextSound reads; Load and each category handler set it together with
    ''' SoundNo and NumberofSounds so the three always describe the same list.
    ''' </summary>
    Dim SoundType As SoundOptions
    ''' <summary>
    ''' One wrapper instance carries every load, unload, play, speak and move call for the speaking
    ''' character during the form's life.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the character currently loaded; Init fills it from AgentCookie.dat, and the
    ''' character handlers pass it to UnloadAgent before overwriting it, so the unload always names
    ''' what was loaded.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' File name last picked in the cursor dialog, joined to the MyCursors folder under the startup
    ''' path to build the form's cursor.
    ''' </summary>
    Dim TempCursor As String
    ''' <summary>
    ''' One-based position in the current category; the next and previous handlers keep it within 1
    ''' to NumberofSounds.
    ''' </summary>
    Dim SoundNo As Integer
    ''' <summary>
    ''' Size of the current list (21 animals, 18 birds, 6 nature, 5 transport); each value equals
    ''' the highest Case of that category's block in GetNextSound, which is what makes the
    ''' wraparound land only on numbers that have a picture.
    ''' </summary>
    Dim NumberofSounds As Integer
    ''' <summary>
    ''' The shown picture's sound, as GetNextSound set it, for the sound button after music has
    ''' replaced the control's file name.
    ''' </summary>
    Dim PicSound As String


    ''' <summary>
    ''' Init must run first because it fills TempMSagent, which loadAgent needs; the five-second
    ''' Sleep then holds the UI thread, so the form neither repaints nor responds until the greeting
    ''' calls have had that time.
    ''' </summary>
    Private Sub worldaround_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Icon.FromFile-style loading throws if logo.ico is missing under System Files, and
        ' nothing here catches it, so the form fails to load without that file.
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")

        Call Init()


        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.PlayAgent("Greet")
        CtlAgent.SpeakAgent("Lets know more about natural sounds")
        System.Threading.Thread.Sleep(5000)

        ' Clearing the picture and label before the first GetNextSound means Button1_Click finds
        ' no name and does nothing if GetNextSound leaves them unset.
        MainPic.Image = Nothing
        Button1.Text = Nothing
        ' Same starting state as the animal radio handler: the first of 21 animals.
        SoundNo = 1
        NumberofSounds = 21
        SoundType = SoundOptions.Animals
        Call GetNextSound()
    End Sub


    ''' <summary>
    ''' Swaps the speaking character: the old one is unloaded under its stored name, the new name is
    ''' stored, then loaded and animated. Cancel, or a dialog that returns no name, keeps the
    ''' current character. The two-second Sleep runs on every path, including cancel.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim SpeechCharPrompt As New MSagents
        If SpeechCharPrompt.ShowDialog <> DialogResult.Cancel Then
            If SpeechCharPrompt.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = SpeechCharPrompt.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.PlayAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Says goodbye and waits five seconds before unloading the character, then stops and closes
    ''' the multimedia device so a playing sound ends with the form. A cursor built from a file in
    ''' Init or the cursor handlers is disposed here, while the shared default cursor is left alone.
    ''' </summary>
    Private Sub Worldaround_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.PlayAgent("wave")
        CtlAgent.SpeakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)

        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"

        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Wraps forward: with 21 animals, Next from 21 makes 22, which exceeds NumberofSounds and
    ''' resets to 1.
    ''' </summary>
    Private Sub NxtBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NxtBTN.Click
        SoundNo = SoundNo + 1
        If SoundNo > NumberofSounds Then SoundNo = 1

        GetNextSound()
    End Sub

    ''' <summary>
    ''' Wraps backward: Previous from 1 makes 0, which becomes NumberofSounds, for example 18 in the
    ''' birds list.
    ''' </summary>
    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        SoundNo = SoundNo - 1
        If SoundNo <= 0 Then SoundNo = NumberofSounds

        GetNextSound()
    End Sub

    ''' <summary>
    ''' Loads the picture, the sound file name and the spoken label for SoundType and SoundNo. Every
    ''' path must exist under the startup folder, because Bitmap.FromFile throws on a missing file.
    ''' Only FileName is set here; nothing plays until an "open".
    ''' Picture paths use "/": Mono's GDI+ opens the file itself, where "\" is no separator.
    ''' </summary>
    Private Sub GetNextSound()
        ' Each category block below has cases 1 to NumberofSounds for that category; a SoundNo
        ' outside them matches nothing and leaves the previous picture, label and file name in
        ' place.
        If SoundType = SoundOptions.Animals Then
            Select Case SoundNo
                Case 1
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Elephant.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Elephant.mp3"
                    Button1.Text = "Elephant"
                Case 2
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Horse.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Horse.mp3"
                    Button1.Text = "Horse"
                Case 3
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Monkey.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Monkey.mp3"
                    Button1.Text = "Monkey"
                Case 4
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Cat.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Cat.mp3"
                    Button1.Text = "Cat"
                Case 5
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Cow.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Cow.mp3"
                    Button1.Text = "Cow"
                Case 6
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Dog.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Dog.mp3"
                    Button1.Text = "Dog"
                Case 7
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Goat.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Goat.mp3"
                    Button1.Text = "Goat"
                Case 8
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Lion.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Lion.mp3"
                    Button1.Text = "Lion"
                Case 9
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Pig.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Pig.mp3"
                    Button1.Text = "Pig"
                Case 10
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Frog.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Frog.mp3"
                    Button1.Text = "Frog"

                Case 11
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Leopard.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Leopard.mp3"
                    Button1.Text = "Leopard"
                Case 12
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Seal.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Seal.mp3"
                    Button1.Text = "Seal"
                Case 13
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Bear.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Bear.mp3"
                    Button1.Text = "Bear"
                Case 14
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Tiger.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Tiger.mp3"
                    Button1.Text = "Tiger"
                Case 15
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Chimpanzee.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Chimpanzee.mp3"
                    Button1.Text = "Chimpanzee"
                Case 16
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Cougar.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Cougar.mp3"
                    Button1.Text = "Cougar"
                Case 17
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Whale.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Whale.mp3"
                    Button1.Text = "Whale"
                Case 18
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Wolf.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Wolf.mp3"
                    Button1.Text = "Wolf"
                Case 19
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Donkey.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Donkey.mp3"
                    Button1.Text = "Donkey"
                Case 20
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Lamb.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Lamb.mp3"
                    Button1.Text = "Lamb"
                Case 21
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Animals/Sheep.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Animals\Sheep.mp3"
                    Button1.Text = "Sheep"
            End Select
        End If

        ' Birds block: 18 cases, matching the count the bird radio handler sets; picture and sound
        ' names are spelled separately per case, so each pair must match the files on disk
        ' exactly.
        If SoundType = SoundOptions.Birds Then
            Select Case SoundNo
                Case 1
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Chicken.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Chicken.mp3"
                    Button1.Text = "Chicken"
                Case 2
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Goose.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Goose.mp3"
                    Button1.Text = "Goose"
                Case 3
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Duck.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Duck.mp3"
                    Button1.Text = "Duck"
                Case 4
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Peacock.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Peacock.mp3"
                    Button1.Text = "Peacock"
                Case 5
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Owl.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Owl.mp3"
                    Button1.Text = "Owl"
                Case 6
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Seagul.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\SeaGull.mp3"
                    Button1.Text = "Seagull"
                Case 7
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/crow.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\crow.mp3"
                    Button1.Text = "Crow"
                Case 8
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Bat.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Bat.mp3"
                    Button1.Text = "Bat"
                Case 9
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Canary.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Canary.mp3"
                    Button1.Text = "Canary"
                Case 10
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Cuckoo.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Cuckoo.mp3"
                    Button1.Text = "Cuckoo"
                Case 11
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/GoldFinch.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\GoldFinch.mp3"
                    Button1.Text = "GoldFinch"
                Case 12
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Loon.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Loon.mp3"
                    Button1.Text = "Loon"
                Case 13
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Myna.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Myna.mp3"
                    Button1.Text = "Myna"
                Case 14
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Nightingale.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\NightinGale.mp3"
                    Button1.Text = "NightinGale"
                Case 15
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Parrot.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Parrot.mp3"
                    Button1.Text = "Parrot"
                Case 16
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Swallow.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Swallow.mp3"
                    Button1.Text = "Swallow"
                Case 17
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Thrush.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Thrush.mp3"
                    Button1.Text = "Thrush"
                Case 18
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Birds/Turkey.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Birds\Turkey.mp3"
                    Button1.Text = "Turkey"
            End Select
        End If

        ' Nature block: six cases; the label shown and spoken can differ from the file name, as
        ' case 1 labels sea files "Ocean".
        If SoundType = SoundOptions.Nature Then
            Select Case SoundNo
                Case 1
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/sea.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\sea.mp3"
                    Button1.Text = "Ocean"
                Case 2
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/river.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\river.mp3"
                    Button1.Text = "River"
                Case 3
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/Forest.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\Forest.mp3"
                    Button1.Text = "Forest"
                Case 4
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/rain.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\Rain.mp3"
                    Button1.Text = "Rain"
                Case 5
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/Thunder.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\Thunder.mp3"
                    Button1.Text = "Thunder"
                Case 6
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Nature/Wind.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Nature\Wind.mp3"
                    Button1.Text = "Wind"
            End Select
        End If

        ' Transport files live in the Vehicles folder, and case 1 reads a PNG while the rest read
        ' JPEGs; Bitmap.FromFile decodes by file content, so mixed formats load the same way.
        If SoundType = SoundOptions.Transport Then
            Select Case SoundNo
                Case 1
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Vehicles/Car.png")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Vehicles\Car.mp3"
                    Button1.Text = "Car"
                Case 2
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Vehicles/Helicopter.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Vehicles\Helicopter.mp3"
                    Button1.Text = "Helicopter"
                Case 3
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Vehicles/JetPlanes.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Vehicles\JetPlanes.mp3"
                    Button1.Text = "Jet Plane"
                Case 4
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Vehicles/PoliceCar.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Vehicles\PoliceCar.mp3"
                    Button1.Text = "Police"
                Case 5
                    MainPic.Image = Bitmap.FromFile(Application.StartupPath & "/Sounds/Vehicles/Train.jpg")
                    AxMMControl1.FileName = Application.StartupPath & "\Sounds\Vehicles\Train.mp3"
                    Button1.Text = "Train"
            End Select
        End If
        ' Copied once after every block, so PicSound follows whatever FileName the control holds
        ' at this point; when no case matched, that is the name the control already had.
        PicSound = AxMMControl1.FileName

    End Sub

    Private Sub ButtonSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSound.Click

        ' Setting FileName does not reload an open device. Closing and reopening is what makes the
        ' file chosen in GetNextSound take effect, and Play then starts from the beginning.
        ' The shown picture's sound is set again, after music has replaced it.
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        AxMMControl1.FileName = PicSound
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "Play"
    End Sub

    ''' <summary>
    ''' Uses the same stop, close, set, open and play sequence as the sound button, so clicking the
    ''' picture and clicking the button both restart the shown picture's sound from its beginning.
    ''' </summary>
    Private Sub MainPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPic.Click
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "close"
        AxMMControl1.FileName = PicSound
        AxMMControl1.Command = "open"
        AxMMControl1.Command = "Play"
    End Sub


    ''' <summary>
    ''' Moves the character to the coordinates returned by the MoveAgent dialog, passed through
    ''' unchanged; Cancel leaves it where it is.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MoveAgent As New MoveAgent
        If MoveAgent.ShowDialog <> DialogResult.Cancel Then
            Dim LocX As Integer = MoveAgent.TempLocX
            Dim LocY As Integer = MoveAgent.TempLocY
            CtlAgent.MoveAgent(LocX, LocY)
        End If
    End Sub

    ''' <summary>
    ''' Builds a cursor from the chosen file under MyCursors; the Cursor constructor throws if that
    ''' file is missing or not a cursor, and nothing here catches it. Cancel or no choice keeps the
    ''' current cursor, and the two-second Sleep runs either way.
    ''' </summary>
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim CursorPrmpt As New MyCursors
        If CursorPrmpt.ShowDialog <> DialogResult.Cancel Then
            TempCursor = CursorPrmpt.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.PlayAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' The menu text is the toggle state: "Play Music - On" means no music is loaded and offers to
    ''' start, and after open and play it reads "Play Music - Off". The Done handler and the toolbar
    ''' twin read and write the same text, so all three stay in step.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetSoundFileForm As New GetSoundFiles
        Dim MylocFileName As String

        If mPlay.Text = "Play Music - On" Then
            If GetSoundFileForm.ShowDialog <> DialogResult.Cancel Then
                MylocFileName = GetSoundFileForm.NewFileName
                If MylocFileName <> Nothing Then
                    ' This replaces the picture sound until the next picture change or sound
                    ' click, which sets the picture's sound again and closes the music too.
                    AxMMControl1.FileName = MylocFileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            ' Stop before close ends playback first; the menu then returns to its start offer so
            ' the next click opens the file dialog again.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' When the control reports notify code 1, the menu is put back to its start offer and the
    ''' device is closed, so the next open starts from a closed device; other codes change nothing
    ''' here.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If (e.notifyCode = 1) Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Reads the first line of each cookie file under System Files. FileMode.OpenOrCreate creates a
    ''' missing file empty, so a first run reads no line at all. The agent part falls back to a
    ''' default name, and any exception in it shows a message and closes the form; the cursor part
    ''' falls back to the default cursor.
    ''' </summary>
    Private Sub Init()
        'Open the cookie file to see if any MSagent has been saved.
        Dim fsAgentIn As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim fsCursorIn As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)

        ' Each reader wraps its own file stream; both streams stay open until the matching Try
        ' block closes them.
        Dim srAgentIn As New StreamReader(fsAgentIn)
        Dim srCursorIn As New StreamReader(fsCursorIn)

        Dim AgentName As String
        Dim CursorName As String

        Try
            'About the following line of code.
            'When you do not know how many lines are there in the file use loop to read all the lines.
            'But when you know, just call the readline function repeatedly to read the lines.

            srAgentIn.BaseStream.Seek(0, SeekOrigin.Begin)
            ' Only the first line matters: it is the character's name as saved.
            AgentName = srAgentIn.ReadLine()

            fsAgentIn.Close()
            srAgentIn.Close()

            ' ReadLine returns Nothing at end of file, so an empty or newly created cookie file
            ' leaves TempMSagent as Nothing, and the next check replaces it with "Merlin".
            TempMSagent = AgentName

            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"                        'set default
            End If

        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            'About the following line of code.
            'When you do not know how many lines are there in the file use loop to read all the lines.
            'But when you know, just call the readline function repeatedly to read the lines.

            srCursorIn.BaseStream.Seek(0, SeekOrigin.Begin)
            ' With an empty cookie file CursorName is Nothing, so the path names the MyCursors
            ' folder itself, which is no cursor file; the constructor throws and the Catch applies
            ' the default cursor.
            CursorName = srCursorIn.ReadLine()

            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & CursorName)

            fsCursorIn.Close()
            srCursorIn.Close()

        Catch ex As Exception
            ' On failure only the file stream is closed before the default cursor is applied.
            fsCursorIn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the compiled help file from the startup folder; the menu item and the fourth toolbar
    ''' button call this same ShowHelp line.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Speaks the current label through the character and pauses one second; it exits when no name
    ''' has been set, as after Load clears the label.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = Nothing Then
            Exit Sub
        Else
            CtlAgent.SpeakAgent(Button1.Text)
            System.Threading.Thread.Sleep(1000)
        End If
    End Sub


    ''' <summary>
    ''' Each category handler resets to the first sound and sets NumberofSounds to its block's
    ''' highest Case in GetNextSound, then loads that first picture straight away.
    ''' </summary>
    Private Sub rbOption1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption1.CheckedChanged
        SoundType = SoundOptions.Animals
        SoundNo = 1
        NumberofSounds = 21
        Call GetNextSound()
    End Sub

    ''' <summary>
    ''' Birds: 18 sounds, matching the 18 cases of the birds block.
    ''' </summary>
    Private Sub rbOption2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption2.CheckedChanged
        SoundType = SoundOptions.Birds
        SoundNo = 1
        NumberofSounds = 18
        Call GetNextSound()
    End Sub

    ''' <summary>
    ''' Nature: six sounds, matching the nature block.
    ''' </summary>
    Private Sub rbOption3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption3.CheckedChanged
        SoundType = SoundOptions.Nature
        SoundNo = 1
        NumberofSounds = 6
        Call GetNextSound()
    End Sub

    ''' <summary>
    ''' Transport: five sounds, matching the Vehicles cases.
    ''' </summary>
    Private Sub rbOption4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption4.CheckedChanged
        SoundType = SoundOptions.Transport
        SoundNo = 1
        NumberofSounds = 5
        Call GetNextSound()
    End Sub

    ''' <summary>
    ''' General has no block in GetNextSound, so this call changes no picture or label. With both
    ''' values 0, Next gives 1, which exceeds 0 and resets to 1; Previous gives -1, which is at most
    ''' 0 and becomes 0.
    ''' </summary>
    Private Sub rbothers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SoundType = SoundOptions.General
        SoundNo = 0
        NumberofSounds = 0
        Call GetNextSound()
    End Sub

    ''' <summary>
    ''' Same toggle as the music menu and driven by mPlay.Text, so the menu and this button share
    ''' one on/off state and either can stop what the other started.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim GetSoundFileForm As New GetSoundFiles
        Dim MylocFileName As String

        If mPlay.Text = "Play Music - On" Then
            If GetSoundFileForm.ShowDialog <> DialogResult.Cancel Then
                MylocFileName = GetSoundFileForm.NewFileName
                If MylocFileName <> Nothing Then
                    AxMMControl1.FileName = MylocFileName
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
    ''' Same cursor change as the cursor menu item: a file under MyCursors, a pleased animation on
    ''' success, and a two-second Sleep on every path.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim CursorPrmpt As New MyCursors
        If CursorPrmpt.ShowDialog <> DialogResult.Cancel Then
            TempCursor = CursorPrmpt.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.PlayAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same character swap as the character menu item, with spoken thanks added after the new
    ''' character is loaded; unload still comes first so it uses the old name.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim SpeechCharPrompt As New MSagents
        If SpeechCharPrompt.ShowDialog <> DialogResult.Cancel Then
            If SpeechCharPrompt.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = SpeechCharPrompt.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.PlayAgent("Pleased")
                CtlAgent.SpeakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Opens the same help file as the Help menu item.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

' Teaches multiplication tables by drawing a grid of pictures. A table button sets the table
' number and relabels the ten result buttons. A result button then computes the product, and
' DisplayPictures draws that many copies of the chosen picture while the agent character speaks
' the sum. Num, VerticalNum, total and DisplayPic are set by separate handlers and are all read by
' DisplayPictures. The Load handler must run Init first, because Init restores the saved agent
' name and cursor; the menu and toolbar handlers switch the agent, cursor, music and help.
Imports System.Threading
Imports AxWMPLib
Imports System.IO
Public Class MathMulti
    ''' <summary>
    ''' Drawing surface from MainPic.CreateGraphics, set in the Load handler. Whatever is drawn
    ''' through it shows at once but is not kept by the control, so every drawing is repeated on
    ''' ImageGraphics.
    ''' </summary>
    Dim g As Graphics
    'Picture Box graphics
    Dim PicGraphics As Graphics
    ''' <summary>
    ''' Draws into MyImage. Because MyImage is MainPic.Image, this is what the picture box shows
    ''' when it repaints.
    ''' </summary>
    Dim ImageGraphics As Graphics
    'Image to store the instant changes
    Dim MyImage As Bitmap
    Dim TempImage As Bitmap
    ''' <summary>
    ''' Table number from 1 to 10, set by Button1 to Button10 and by the Load handler. It gives the
    ''' number of pictures in each row.
    ''' </summary>
    Dim Num As Integer
    ''' <summary>
    ''' Multiplier from the last result button, 1 to 10. DisplayPictures draws this many rows.
    ''' </summary>
    Dim VerticalNum As Integer
    Dim Multiplier As Integer
    ''' <summary>
    ''' Product Num × VerticalNum, computed in a result button handler before DisplayPictures reads
    ''' it.
    ''' </summary>
    Dim total As Integer
    ''' <summary>
    ''' Picture repeated in the grid. It starts as Pic22's image and is replaced by any picture
    ''' click or by a file the user opens.
    ''' </summary>
    Dim DisplayPic As Bitmap
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent character, read from the cookie file by Init or taken from the
    ''' MSagents dialog. The old value is needed to unload that character before switching.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' File name, inside the MyCursors folder, of the cursor last chosen from the cursor dialog.
    ''' </summary>
    Dim TempCursor As String


    ''' <summary>
    ''' Order matters here. The bitmap and both graphics objects exist before anything draws, and
    ''' Init runs before loadAgent because Init fills TempMSagent from the cookie file or with
    ''' "Merlin".
    ''' </summary>
    Private Sub MathMulti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")
        ' 392 × 344 fits the largest grid. With Num and VerticalNum both 10, the last picture
        ' starts at x = 10 + 9×34 = 316 and y = 12 + 9×32 = 300, so it ends at 340 and 324.
        MyImage = New Bitmap(392, 344)
        g = MainPic.CreateGraphics
        'Assign MyImage to MainPic
        MainPic.Image = MyImage
        ImageGraphics = Graphics.FromImage(MyImage)
        ImageGraphics.Clear(Color.White)
        Call Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn tables  together")
        ' Blocks this thread for five seconds after the greeting is queued.
        Thread.Sleep(5000)
        ' Table 1 is the default, so a result button pressed before any table button shows table
        ' 1.
        Num = 1
        DisplayPic = Pic22.Image
    End Sub

    ''' <summary>
    ''' Each of the ten table buttons follows this pattern. It stores the table number, wipes both
    ''' the screen surface and the backing bitmap, and resets the ten result buttons to unanswered
    ''' labels such as "1 x 4 =". Nothing is drawn until a result button is pressed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Num = 1
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "1 x 1 ="
        Button12.Text = "1 x 2 ="
        Button13.Text = "1 x 3 ="
        Button14.Text = "1 x 4 ="
        Button15.Text = "1 x 5 ="
        Button16.Text = "1 x 6 ="
        Button17.Text = "1 x 7 ="
        Button18.Text = "1 x 8 ="
        Button19.Text = "1 x 9 ="
        Button20.Text = "1 x 10 ="
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Num = 2
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "2 x 1 ="
        Button12.Text = "2 x 2 ="
        Button13.Text = "2 x 3 ="
        Button14.Text = "2 x 4 ="
        Button15.Text = "2 x 5 ="
        Button16.Text = "2 x 6 ="
        Button17.Text = "2 x 7 ="
        Button18.Text = "2 x 8 ="
        Button19.Text = "2 x 9 ="
        Button20.Text = "2 x 10 ="

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Num = 3
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "3 x 1 ="
        Button12.Text = "3 x 2 ="
        Button13.Text = "3 x 3 ="
        Button14.Text = "3 x 4 ="
        Button15.Text = "3 x 5 ="
        Button16.Text = "3 x 6 ="
        Button17.Text = "3 x 7 ="
        Button18.Text = "3 x 8 ="
        Button19.Text = "3 x 9 ="
        Button20.Text = "3 x 10 ="


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Num = 4
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "4 x 1 ="
        Button12.Text = "4 x 2 ="
        Button13.Text = "4 x 3 ="
        Button14.Text = "4 x 4 ="
        Button15.Text = "4 x 5 ="
        Button16.Text = "4 x 6 ="
        Button17.Text = "4 x 7 ="
        Button18.Text = "4 x 8 ="
        Button19.Text = "4 x 9 ="
        Button20.Text = "4 x 10 ="

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Num = 5
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "5 x 1 ="
        Button12.Text = "5 x 2 ="
        Button13.Text = "5 x 3 ="
        Button14.Text = "5 x 4 ="
        Button15.Text = "5 x 5 ="
        Button16.Text = "5 x 6 ="
        Button17.Text = "5 x 7 ="
        Button18.Text = "5 x 8 ="
        Button19.Text = "5 x 9 ="
        Button20.Text = "5 x 10 ="

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Num = 6
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "6 x 1 ="
        Button12.Text = "6 x 2 ="
        Button13.Text = "6 x 3 ="
        Button14.Text = "6 x 4 ="
        Button15.Text = "6 x 5 ="
        Button16.Text = "6 x 6 ="
        Button17.Text = "6 x 7 ="
        Button18.Text = "6 x 8 ="
        Button19.Text = "6 x 9 ="
        Button20.Text = "6 x 10 ="

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Num = 7
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "7 x 1 ="
        Button12.Text = "7 x 2 ="
        Button13.Text = "7 x 3 ="
        Button14.Text = "7 x 4 ="
        Button15.Text = "7 x 5 ="
        Button16.Text = "7 x 6 ="
        Button17.Text = "7 x 7 ="
        Button18.Text = "7 x 8 ="
        Button19.Text = "7 x 9 ="
        Button20.Text = "7 x 10 ="

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Num = 8
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "8 x 1 ="
        Button12.Text = "8 x 2 ="
        Button13.Text = "8 x 3 ="
        Button14.Text = "8 x 4 ="
        Button15.Text = "8 x 5 ="
        Button16.Text = "8 x 6 ="
        Button17.Text = "8 x 7 ="
        Button18.Text = "8 x 8 ="
        Button19.Text = "8 x 9 ="
        Button20.Text = "8 x 10 ="

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Num = 9
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "9 x 1 ="
        Button12.Text = "9 x 2 ="
        Button13.Text = "9 x 3 ="
        Button14.Text = "9 x 4 ="
        Button15.Text = "9 x 5 ="
        Button16.Text = "9 x 6 ="
        Button17.Text = "9 x 7 ="
        Button18.Text = "9 x 8 ="
        Button19.Text = "9 x 9 ="
        Button20.Text = "9 x 10 ="

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Num = 10
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        Button11.Text = "10 x 1 ="
        Button12.Text = "10 x 2 ="
        Button13.Text = "10 x 3 ="
        Button14.Text = "10 x 4 ="
        Button15.Text = "10 x 5 ="
        Button16.Text = "10 x 6 ="
        Button17.Text = "10 x 7 ="
        Button18.Text = "10 x 8 ="
        Button19.Text = "10 x 9 ="
        Button20.Text = "10 x 10 ="

    End Sub

    ''' <summary>
    ''' Each of the ten result buttons sets its own multiplier, computes the product with the
    ''' current Num and shows it on itself. Str puts a space before a non-negative number, so with
    ''' Num = 3 the text becomes " 3 x 1 =  3". All three fields must be set before DisplayPictures,
    ''' which reads them.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        VerticalNum = 1
        total = Num * 1
        Button11.Text = Str(Num) & " x 1 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        VerticalNum = 2
        total = Num * 2
        Button12.Text = Str(Num) & " x 2 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        VerticalNum = 3
        total = Num * 3
        Button13.Text = Str(Num) & " x 3 = " & Str(total)
        Call DisplayPictures()
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        VerticalNum = 4
        total = Num * 4
        Button14.Text = Str(Num) & " x 4 = " & Str(total)
        Call DisplayPictures()
    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        VerticalNum = 5
        total = Num * 5
        Button15.Text = Str(Num) & " x 5 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        VerticalNum = 6
        total = Num * 6
        Button16.Text = Str(Num) & " x 6 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        VerticalNum = 7
        total = Num * 7
        Button17.Text = Str(Num) & " x 7 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        VerticalNum = 8
        total = Num * 8
        Button18.Text = Str(Num) & " x 8 = " & Str(total)
        Call DisplayPictures()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        VerticalNum = 9
        total = Num * 9
        Button19.Text = Str(Num) & " x 9 = " & Str(total)
        Call DisplayPictures()

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        VerticalNum = 10
        total = Num * 10
        Button20.Text = Str(Num) & " x 10 = " & Str(total)

        Call DisplayPictures()
    End Sub

    ''' <summary>
    ''' Each picture click only changes DisplayPic. The grid already drawn stays as it is, and the
    ''' new picture appears on the next result button press.
    ''' </summary>
    Private Sub Pic22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic22.Click
        DisplayPic = Pic22.Image

    End Sub

    Private Sub Pic03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic03.Click
        DisplayPic = Pic03.Image

    End Sub

    Private Sub Pic15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic15.Click
        DisplayPic = Pic15.Image

    End Sub

    Private Sub Pic08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic08.Click
        DisplayPic = Pic08.Image

    End Sub

    Private Sub Pic07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic07.Click
        DisplayPic = Pic07.Image

    End Sub

    Private Sub Pic06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic06.Click
        DisplayPic = Pic06.Image

    End Sub

    Private Sub Pic09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic09.Click
        DisplayPic = Pic09.Image

    End Sub

    Private Sub Pic10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic10.Click
        DisplayPic = Pic10.Image

    End Sub

    Private Sub Pic11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic11.Click
        DisplayPic = Pic11.Image

    End Sub

    Private Sub Pic05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic05.Click
        DisplayPic = Pic05.Image

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        DisplayPic = PictureBox3.Image

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        DisplayPic = PictureBox5.Image

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        DisplayPic = PictureBox6.Image

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        DisplayPic = PictureBox8.Image

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        DisplayPic = PictureBox7.Image

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        DisplayPic = PictureBox4.Image

    End Sub

    Private Sub Pic17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic17.Click
        DisplayPic = Pic17.Image
    End Sub

    Private Sub Pic18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic18.Click
        DisplayPic = Pic18.Image
    End Sub

    Private Sub Pic19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic19.Click
        DisplayPic = Pic19.Image
    End Sub

    Private Sub Pic20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic20.Click
        DisplayPic = Pic20.Image
    End Sub

    Private Sub Pic23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic23.Click
        DisplayPic = Pic23.Image
    End Sub

    Private Sub Pic24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic24.Click
        DisplayPic = Pic24.Image
    End Sub

    Private Sub Pic25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic25.Click
        DisplayPic = Pic25.Image
    End Sub

    Private Sub Pic26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic26.Click
        DisplayPic = Pic26.Image
    End Sub

    Private Sub Pic21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic21.Click
        DisplayPic = Pic21.Image
    End Sub

    Private Sub Pic27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic27.Click
        DisplayPic = Pic27.Image
    End Sub

    Private Sub Pic28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic28.Click
        DisplayPic = Pic28.Image
    End Sub

    Private Sub Pic29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic29.Click
        DisplayPic = Pic29.Image
    End Sub


    ''' <summary>
    ''' A cancelled dialog leaves DisplayPic unchanged. Otherwise the chosen file is loaded into
    ''' MyPic and that image becomes the grid picture.
    ''' </summary>
    Private Sub MyPicBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyPicBTN.Click
        CtlAgent.speakAgent("Select your own picture")
        Thread.Sleep(1000)
        If OpenFileDialog1.ShowDialog <> DialogResult.Cancel Then
            MyPic.Image = Image.FromFile(OpenFileDialog1.FileName)
            DisplayPic = MyPic.Image
        End If
    End Sub


  
    ''' <summary>
    ''' Same steps as ToolStripButton5. The current character is unloaded under its old name before
    ''' TempMSagent is overwritten; reversing these steps would unload the new name and leave the
    ''' old character loaded. A choice that is Nothing or empty compares equal to Nothing, so the
    ''' current character stays.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim tempObj As New MSagents
        If tempObj.ShowDialog <> DialogResult.Cancel Then
            If tempObj.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = tempObj.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach math tables")
            End If
        End If
        Thread.Sleep(2000)

    End Sub
   
    ''' <summary>
    ''' Runs after the form has closed. The farewell is queued, the thread waits five seconds, and
    ''' then the character is unloaded. A cursor built from a file is disposed, but the shared
    ''' default cursor is not.
    ''' </summary>
    Private Sub MathMulti_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Draws VerticalNum rows of Num pictures, each scaled to 24 × 24, both on screen and into
    ''' MyImage so the grid survives a repaint. Columns start at x = 10 and step 34; rows start at y
    ''' = 12 and step 32. Example: Num = 3 and VerticalNum = 2 place pictures at x 10, 44 and 78 on
    ''' rows y 12 and 44, six in all, matching 3 x 2 = 6.
    ''' </summary>
    Private Sub DisplayPictures()
        Dim Horizontal, Vertical, X, PicGap1, PicGap2 As Integer
        ' Str adds a space before each number, so Num = 3 and VerticalNum = 2 are spoken as " 3 2
        ' are  6" and the digits do not run together as 32.
        CtlAgent.speakAgent(Str(Num) & Str(VerticalNum) & " are " & Str(total))
        DisplayBTN.Text = (Str(Num) & " x " & Str(VerticalNum) & " = " & Str(total))
        Vertical = 0

        ' Both surfaces are cleared first, so a smaller product does not leave pictures from a
        ' larger one.
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        PicGap1 = 10
        PicGap2 = 12
        ' The outer loop is the rows (multiplier) and the inner loop is the columns (table
        ' number).
        For X = 1 To VerticalNum
            For Horizontal = 1 To Num
                g.DrawImage(DisplayPic, PicGap1, PicGap2, 24, 24)
                ImageGraphics.DrawImage(DisplayPic, PicGap1, PicGap2, 24, 24)
                PicGap1 = PicGap1 + 34
            Next
            ' x returns to the left margin at each new row while y moves down one row.
            PicGap1 = 10
            PicGap2 = PicGap2 + 32
        Next

    End Sub

    ''' <summary>
    ''' The menu text holds the play state. "Play Music - On" means nothing is playing, so a click
    ''' offers a file; otherwise a click stops and closes the device. ToolStripButton3 reads and
    ''' writes the same mPlay.Text, so both controls share one state.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim tempobj As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then
            If tempobj.ShowDialog() <> DialogResult.Cancel Then
                Dim sFile As String
                sFile = tempobj.NewFileName
                If sFile <> Nothing Then
                    AxMMControl1.FileName = sFile
                    ' The file is opened before Play is sent. The label flips only after a
                    ' non-empty file name was chosen.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"

                End If
            End If
        Else
            ' Stop and then Close release the file, so a later Open can load another one.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' When the control reports notify code 1, the toggle goes back to "Play Music - On" and the
    ''' device is closed. The next click then offers a new file instead of sending stop.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ToolStripButton4. The cursor file is loaded from MyCursors under the program
    ''' folder. A cancelled dialog or empty name keeps the current cursor, but the two-second pause
    ''' happens either way.
    ''' </summary>
    Private Sub mCursors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim tempOBj As New MyCursors
        If tempOBj.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = tempOBj.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If
        Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Passes the coordinates from the MoveAgent dialog straight to the agent. A cancelled dialog
    ''' moves nothing.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim Locationobj As New MoveAgent
        Dim x, y As Integer
        If Locationobj.ShowDialog <> DialogResult.Cancel Then
            x = Locationobj.TempLocX
            y = Locationobj.TempLocY
            CtlAgent.MoveAgent(x, y)
        End If
    End Sub

    ''' <summary>
    ''' Restores the two choices remembered between runs, each stored as the first line of a file in
    ''' System Files. OpenOrCreate turns a missing file into an empty one, so a first run still
    ''' reads.
    ''' </summary>
    Private Sub Init()
        Dim fs As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim rwd As New StreamReader(fs)
        Dim fst As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim rwdst As New StreamReader(fst)

        Try
            rwd.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim strrd As String
            ' An empty file makes ReadLine return Nothing, which falls back to the "Merlin"
            ' character.
            strrd = rwd.ReadLine
            fs.Close()
            rwd.Close()
            TempMSagent = strrd
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' If reading the agent name throws, a message is shown and the form is closed.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            rwdst.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim strstrd As String
            strstrd = rwdst.ReadLine
            ' The saved line is a file name inside MyCursors. If no cursor can be built from it,
            ' the catch below falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" & strstrd)
            fst.Close()
            rwdst.Close()
        Catch ex As Exception
            ' Only the file stream is closed here; the reader wraps that same stream.
            fst.Close()
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Opens the compiled HTML help file in the program folder; ToolStripButton6 opens the same
    ''' file.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click

        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same steps as mPlay_Click. It also updates mPlay.Text, so the menu item and the toolbar
    ''' button stay in step.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim tempobj As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then
            If tempobj.ShowDialog() <> DialogResult.Cancel Then
                Dim sFile As String
                sFile = tempobj.NewFileName
                If sFile <> Nothing Then
                    AxMMControl1.FileName = sFile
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
    ''' Same steps as mCursors_Click, including the two-second pause after the dialog.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim tempOBj As New MyCursors
        If tempOBj.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = tempOBj.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If
        Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same steps as mSpeechChar_Click, with the same unload-before-reassign order.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim tempObj As New MSagents
        If tempObj.ShowDialog <> DialogResult.Cancel Then
            If tempObj.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = tempObj.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach math tables")
            End If
        End If
        Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same help file as MnuHelp_Click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
End Class

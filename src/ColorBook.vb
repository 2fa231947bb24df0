' Runs a colouring-book window. Picture files from the ColorBook folder are scaled onto a fixed
' 540 by 532 bitmap, and the mouse handlers flood-fill, spray, draw freehand or stamp a chosen
' image into it. MyImage holds the lasting picture and ImageGraphics draws into it. GetNextPic
' replaces both together, so any new code that swaps the bitmap must renew ImageGraphics too. Each
' navigation handler sets FileIdx and then calls GetNextPic. An animated agent speaks on most
' actions, each followed by a blocking Thread.Sleep; Init reads the agent and cursor names from
' one-line files at startup.
Imports System.IO

Public Class ColorBook
    ''' <summary>
    ''' Set in Load from Mainpic.CreateGraphics, so it paints on the control's surface only. The
    ''' next Mainpic.Refresh wipes whatever it drew, which is why the Image tool's drag preview is
    ''' redrawn after each Refresh.
    ''' </summary>
    Private g As Graphics
    ''' <summary>
    ''' Draws into MyImage. Load and GetNextPic create it from the current bitmap, so it must be
    ''' renewed whenever MyImage is replaced, or strokes land on the old bitmap.
    ''' </summary>
    Private ImageGraphics As Graphics
    Private MyImage As Bitmap
    ''' <summary>
    ''' Chooses what the mouse handlers do. In them, only Freehand, Spray, FillFigures and Image
    ''' lead to drawing; any other value only records points.
    ''' </summary>
    Private SelectDrawing As DrawShapes
    ''' <summary>
    ''' True between a press and a release on Mainpic. MouseMove and MouseUp return at once while it
    ''' is False.
    ''' </summary>
    Private DrawFlag As Boolean
    Private MyCurrentPoint As Point
    Private MyOldPoint As Point
    ''' <summary>
    ''' Where the press started. With MyCurrentPoint it spans the rectangle that the Image tool
    ''' fills.
    ''' </summary>
    Private MyOriginPoint As Point
    ''' <summary>
    ''' Colour of freehand lines, set by the Button colour handlers.
    ''' </summary>
    Private MyForeColor As Color
    Private MyBackColor As Color
    ''' <summary>
    ''' Colour used by flood fill and spray, set by the cbBTN colour handlers.
    ''' </summary>
    Private Myfillcolor As Color
    Private MyDrawingWidth As Integer
    ''' <summary>
    ''' Paths of the pictures. FileNumbers is their count and FileIdx the zero-based position of the
    ''' one shown; the navigation handlers keep FileIdx in 0 to FileNumbers - 1.
    ''' </summary>
    Private fnames() As String
    Private FileNumbers As Integer
    Private FileIdx As Integer
    Private rand As New Random
    Private MyPen As Pen
    Private MyBrush As Brush
    Private SprayBrush As Brush
    Private FillPic As Bitmap
    Private CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the agent character currently loaded. The close paths need it again to unload that
    ''' character.
    ''' </summary>
    Private TempMSagent As String
    Private TempCursor As String

    Enum DrawShapes
        Freehand
        Line
        Circle
        Rectangle
        Text
        Spray
        FillFigures
        Image
        Arc
        Icon
        Copy
    End Enum

    ''' <summary>
    ''' The mouse handlers are attached here, after InitializeComponent has created Mainpic; adding
    ''' Handles clauses as well would run each one twice.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Mainpic.MouseUp, AddressOf Mainpic_MouseUp
        AddHandler Mainpic.MouseMove, AddressOf Mainpic_MouseMove
        AddHandler Mainpic.MouseDown, AddressOf Mainpic_MouseDown
    End Sub

    ''' <summary>
    ''' Says goodbye through the agent, blocks the UI thread for five seconds, then unloads the
    ''' agent named in TempMSagent. Only a cursor other than Cursors.Default is disposed, because
    ''' that one is a shared stock cursor rather than one the form created.
    ''' </summary>
    Private Sub ColorBook_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Init must run before loadAgent, because Init fills TempMSagent from its cookie file. The
    ''' blank bitmap and both Graphics objects are set up first. The closing GetNextPic then
    ''' replaces MyImage and ImageGraphics with the picture at FileIdx.
    ''' </summary>
    Private Sub ColorBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Select the color and fill the picture"
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with colors")
        CtlAgent.speakAgent("Select the tool and color to paint")
        Threading.Thread.Sleep(3000)
        FileIdx = 0
        ' The order of the files returned here decides picture numbering; FileIdx is an index into
        ' this array.
        ' A forward slash: the names are handed to libgdiplus, which takes no backslash paths.
        fnames = Directory.GetFiles(Application.StartupPath + "/ColorBook")
        FileNumbers = fnames.Length
        ' Entries are the numbers 1 to FileNumbers, one per picture. The picture-number handlers
        ' subtract 1 from the chosen entry to get FileIdx.
        For ltr As Integer = 1 To FileNumbers
            ToolStripComboBox2.Items.Add(ltr)
        Next
        ToolStripComboBox2.SelectedItem = 5
        MyBrush = New SolidBrush(Myfillcolor)
        MyPen = New System.Drawing.Pen(MyBrush, MyDrawingWidth)
        ' Same size that GetNextPic scales each picture to, so the canvas keeps one size.
        MyImage = New Bitmap(540, 532)
        g = Mainpic.CreateGraphics()
        Mainpic.Image = MyImage
        ImageGraphics = Graphics.FromImage(Mainpic.Image)
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        SelectDrawing = DrawShapes.FillFigures
        MyForeColor = Color.Black
        MyBackColor = Color.White
        MyDrawingWidth = 3
        Myfillcolor = Color.Green
        GetNextPic()
    End Sub

    ''' <summary>
    ''' A press starts a stroke at the pointer. FillFigures fills the area under it in MyImage with
    ''' Myfillcolor at once.
    ''' </summary>
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        DrawFlag = True
        ' Both points start at the press. The first MouseMove segment then begins here, and the
        ' drag rectangle gets a fixed corner.
        MyOriginPoint = e.Location
        MyOldPoint = e.Location
        If SelectDrawing = DrawShapes.FillFigures Then
            MyImageFilters.FloodFill(MyImage, e.Location, Myfillcolor)
            Mainpic.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Freehand draws from the last point with MyForeColor, and Spray scatters dots of Myfillcolor
    ''' around the pointer, both into MyImage. Image shows FillPic in the dragged rectangle on the
    ''' screen only. The pen and brush are built here, because the ones made in Load predate the
    ''' colours and width.
    ''' </summary>
    Private Sub Mainpic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        If SelectDrawing = DrawShapes.Freehand Then
            MyPen = New Pen(MyForeColor, MyDrawingWidth)
            ImageGraphics.DrawLine(MyPen, MyOldPoint, MyCurrentPoint)
        ElseIf SelectDrawing = DrawShapes.Spray Then
            SprayBrush = New SolidBrush(Myfillcolor)
            MyImageFilters.Spray(ImageGraphics, SprayBrush, e.Location, MyDrawingWidth)
        End If
        ' Refresh repaints Mainpic from MyImage and erases the previous frame of the screen-only
        ' preview. That preview is drawn next through g, so this order matters: drawing before
        ' Refresh would be wiped at once.
        Mainpic.Refresh()
        If SelectDrawing = DrawShapes.Image Then g.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        ' The next segment starts where this one ended, so the freehand strokes join up.
        MyOldPoint = MyCurrentPoint
    End Sub

    ''' <summary>
    ''' Image stamps FillPic into the dragged rectangle of MyImage on release.
    ''' </summary>
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        DrawFlag = False
        MyCurrentPoint = e.Location
        ' On release the same rectangle the preview used is drawn into MyImage through
        ' ImageGraphics, so it survives Refresh and is included by SavePic.
        If SelectDrawing = DrawShapes.Image Then ImageGraphics.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        Mainpic.Refresh()
    End Sub

    ''' <summary>
    ''' Loads fnames(FileIdx), scales it to 540 by 532 and makes it the canvas, which drops any
    ''' painting done on the previous picture. Callers must set FileIdx in range first. If the file
    ''' cannot be read as an image, only a message appears: MyImage and ImageGraphics keep the
    ''' earlier picture, while BTNPicNo already shows the new number. With no files at all, the
    ''' agent says goodbye and the form closes.
    ''' </summary>
    Private Sub GetNextPic()

        If FileNumbers > 0 Then
            Try
                BTNPicNo.Text = FileIdx + 1
                MyImage = New Bitmap(Image.FromFile(fnames(FileIdx)), 540, 532)
                Mainpic.Image = MyImage
                ImageGraphics = Graphics.FromImage(MyImage)
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format " + fnames(FileIdx))
            End Try
        Else
            MessageBox.Show("Setup files tempered")
            CtlAgent.playAgent("wave")
            CtlAgent.speakAgent("Bye Bye come back soon")
            Threading.Thread.Sleep(5000)
            CtlAgent.UnloadAgent(TempMSagent)
            If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Reads the agent name and the cursor file name, each from the first line of its own file
    ''' under System Files. OpenOrCreate creates a missing file empty; ReadLine then returns
    ''' Nothing, and the agent falls back to Merlin.
    ''' </summary>
    Private Sub Init()
        Dim inFile As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim inStream As New StreamReader(inFile)
        Dim inFile1 As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim inStream1 As New StreamReader(inFile1)
        Dim CurRer As String
        Dim CurRec As String
        Try
            inStream.BaseStream.Seek(0, SeekOrigin.Begin)
            CurRer = inStream.ReadLine()
            inFile.Close()
            inStream.Close()
            TempMSagent = CurRer
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"

            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            inStream1.BaseStream.Seek(0, SeekOrigin.Begin)
            CurRec = inStream1.ReadLine()
            ' The name is appended to the MyCursors folder path. If the name is missing or the
            ' file fails to load as a cursor, control reaches the Catch, which sets
            ' Cursors.Default.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + CurRec)
            inFile1.Close()
            inStream1.Close()
        Catch ex As Exception
            inFile1.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the MyCursors dialog and applies its NewCursor from the MyCursors folder. In Visual
    ''' Basic a string compared with Nothing also equals an empty string, so both an empty and a
    ''' missing choice leave the cursor unchanged.
    ''' </summary>
    Private Sub GetNewCursor()
        Dim GetCursor As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)
        If GetCursor.ShowDialog <> DialogResult.Cancel Then
            TempCursor = GetCursor.NewCursor
            If (Not TempCursor = Nothing) Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' UnloadAgent must run while TempMSagent still holds the old name. Only then is the name
    ''' overwritten and the new character loaded, so TempMSagent keeps naming the loaded agent for
    ''' the close handlers. An empty or missing choice changes nothing.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim GetMSAgent As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)
        If GetMSAgent.ShowDialog <> DialogResult.Cancel Then
            If (Not GetMSAgent.MSagent = Nothing) Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = GetMSAgent.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Have a fun with colors")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Each cbBTN handler sets Myfillcolor, which flood fill and spray use. It has the agent name
    ''' the colour and then blocks the UI thread for one second.
    ''' </summary>
    Private Sub cbBTNred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNred.Click
        Myfillcolor = Color.Red
        CtlAgent.speakAgent("Red Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNlime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNlime.Click
        Myfillcolor = Color.Green
        CtlAgent.speakAgent("Green Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNblue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNblue.Click
        Myfillcolor = Color.Blue
        CtlAgent.speakAgent("Blue Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNblack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNblack.Click
        Myfillcolor = Color.Black
        CtlAgent.speakAgent("Black Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNbrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNbrown.Click
        Myfillcolor = Color.Brown
        CtlAgent.speakAgent("Brown Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNyellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNyellow.Click
        Myfillcolor = Color.Yellow
        CtlAgent.speakAgent("Yellow Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNspg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNspg.Click
        Myfillcolor = Color.Magenta
        CtlAgent.speakAgent("Magenta Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNpurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNpurple.Click
        Myfillcolor = Color.Purple
        CtlAgent.speakAgent("Purple Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub cbBTNorange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNorange.Click
        Myfillcolor = Color.Orange
        CtlAgent.speakAgent("Orange Color")
        Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Cancelling the dialog keeps the previous fill colour.
    ''' </summary>
    Private Sub cbBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNothers.Click
        CtlAgent.speakAgent("Lets select color of your choice")
        Threading.Thread.Sleep(3000)
        If ColorDialog1.ShowDialog <> DialogResult.Cancel Then
            Myfillcolor = ColorDialog1.Color
        End If

    End Sub

    ''' <summary>
    ''' Each Button handler sets MyForeColor, which only freehand lines use, so the fill colour
    ''' stays as it was.
    ''' </summary>
    Private Sub ButtonRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRed.Click
        MyForeColor = Color.Red
        CtlAgent.speakAgent("Red Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGreen.Click
        MyForeColor = Color.Green
        CtlAgent.speakAgent("Green Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlue.Click
        MyForeColor = Color.Blue
        CtlAgent.speakAgent("Blue Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlack.Click
        MyForeColor = Color.Black
        CtlAgent.speakAgent("Black Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonBrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrown.Click
        MyForeColor = Color.Brown
        CtlAgent.speakAgent("Brown Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonYellow.Click
        MyForeColor = Color.Yellow
        CtlAgent.speakAgent("Yellow Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonMagenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMagenta.Click
        MyForeColor = Color.Magenta
        CtlAgent.speakAgent("Magenta Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonPurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPurple.Click
        MyForeColor = Color.Purple
        CtlAgent.speakAgent("Purple Color")
        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonOrange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrange.Click
        MyForeColor = Color.Orange
        CtlAgent.speakAgent("Orange Color")
        Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Shares ColorDialog1 with the fill-colour picker, so the dialog opens on the last colour
    ''' chosen in either one.
    ''' </summary>
    Private Sub ButtonOthers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOthers.Click
        CtlAgent.speakAgent("Lets select color of your choice")
        Threading.Thread.Sleep(3000)
        If ColorDialog1.ShowDialog <> DialogResult.Cancel Then
            MyForeColor = ColorDialog1.Color
        End If

    End Sub

    ''' <summary>
    ''' Text that is not a number, such as "abc", leaves MyDrawingWidth as it was; "12" sets it to
    ''' 12. Either way the value is read on the next freehand segment or spray dot.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        Dim typedWidth As Integer
        If Integer.TryParse(ToolStripComboBox1.Text, typedWidth) Then
            MyDrawingWidth = typedWidth
        End If
    End Sub

    ''' <summary>
    ''' Clears both surfaces and resets the tool, colour and width. It then reloads the first
    ''' picture, which replaces the cleared bitmap anyway.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        SelectDrawing = DrawShapes.Freehand
        MyForeColor = Color.Black
        MyDrawingWidth = 3
        FileIdx = 0
        GetNextPic()

    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationCharactersToolStripMenuItem.Click
        GetNewAgent()
    End Sub

    ''' <summary>
    ''' Steps back with wrap-around. With 10 files, FileIdx 0 becomes -1 and then 9.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        FileIdx = FileIdx - 1
        If FileIdx < 0 Then FileIdx = FileNumbers - 1
        GetNextPic()
    End Sub

    ''' <summary>
    ''' Steps forward with wrap-around. With 10 files, FileIdx 9 becomes 10 and then 0.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        FileIdx = FileIdx + 1
        If FileIdx > FileNumbers - 1 Then FileIdx = 0
        GetNextPic()
    End Sub

    ''' <summary>
    ''' Same wrap-around step as the toolbar's next button.
    ''' </summary>
    Private Sub NextPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPictureToolStripMenuItem.Click
        FileIdx = FileIdx + 1
        If FileIdx > FileNumbers - 1 Then FileIdx = 0
        GetNextPic()
    End Sub

    ''' <summary>
    ''' Same wrap-around step as the toolbar's previous button.
    ''' </summary>
    Private Sub PreviousPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPictureToolStripMenuItem.Click
        FileIdx = FileIdx - 1
        If FileIdx < 0 Then FileIdx = FileNumbers - 1
        GetNextPic()
        GetNextPic()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' The upper bound of Random.Next is exclusive. With FileNumbers = 10, the result is 0 to
        ' 9.
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()

    End Sub

    ''' <summary>
    ''' Same random pick as the toolbar button. With no files, Random.Next(0, 0) returns 0 and
    ''' GetNextPic takes its no-files path.
    ''' </summary>
    Private Sub AnyPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyPictureToolStripMenuItem.Click
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()
    End Sub

    ''' <summary>
    ''' SelectedItem holds the 1-based number added in Load, so choosing 3 shows fnames(2).
    ''' </summary>
    Private Sub ToolStripComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.TextChanged
        FileIdx = ToolStripComboBox2.SelectedItem - 1
        GetNextPic()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        SelectDrawing = DrawShapes.Freehand
        CtlAgent.speakAgent("Select the color from color pencils and paint the picture")
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Fill acts on the press alone, in MouseDown, so no drag is needed.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        SelectDrawing = DrawShapes.FillFigures
        CtlAgent.speakAgent("Select the color from color box and fill the picture")
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Spray acts on each MouseMove while the button is held down.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        SelectDrawing = DrawShapes.Spray
        CtlAgent.speakAgent("Select the color from color box and spray on the picture")
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Cancelling keeps any image chosen earlier, so the no-image message appears only when no
    ''' image has ever been chosen.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        CtlAgent.speakAgent("Select image to draw")
        Threading.Thread.Sleep(2000)
        If OpenFileDialog1.ShowDialog <> DialogResult.Cancel Then
            FillPic = Image.FromFile(OpenFileDialog1.FileName)
        End If
        If FillPic Is Nothing Then
            CtlAgent.speakAgent("No image selected to draw")
            Threading.Thread.Sleep(3000)
        Else
            SelectDrawing = DrawShapes.Image
            CtlAgent.speakAgent("Place mouse over the paint area and drag to draw")
            Threading.Thread.Sleep(3000)
        End If

    End Sub

    Private Sub SavePictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePictureToolStripMenuItem.Click
        SavePic()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        SavePic()
    End Sub

    ''' <summary>
    ''' Always writes MyImage as a bitmap file, so drag previews drawn only on screen are left out.
    ''' Any typed extension is replaced: "cat.png" becomes "cat.bmp". The dot counts only if it
    ''' comes after the last slash or backslash, so "my.dir\cat" becomes "my.dir\cat.bmp". A dot at
    ''' index 0 is also kept.
    ''' </summary>
    Private Sub SavePic()
        Dim DotPosition As Integer
        Dim ImgFormat As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Bmp
        Dim TempFile As String
        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        SaveFileDialog1.InitialDirectory = Application.StartupPath + "/PaintBox"
        If SaveFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            TempFile = SaveFileDialog1.FileName
            DotPosition = TempFile.LastIndexOf(".")
            If DotPosition > 0 AndAlso DotPosition > TempFile.LastIndexOfAny("\/".ToCharArray()) Then
                TempFile = TempFile.Substring(0, DotPosition)
            End If
            TempFile = TempFile + ".bmp"
            MyImage.Save(TempFile, ImgFormat)
        End If

    End Sub

    ''' <summary>
    ''' The menu text doubles as the playing state. "Play Music - On" means nothing is playing, so a
    ''' click picks a file, opens it and plays it; otherwise the click stops and closes the device.
    ''' These literals must match those in AxMMControl1_Done.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetSound As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If GetSound.ShowDialog <> DialogResult.Cancel Then
                Dim SndFile As String
                SndFile = GetSound.NewFileName
                If (Not SndFile = Nothing) Then
                    ' FileName is set before Open, and Open is sent before Play.
                    AxMMControl1.FileName = SndFile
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
    ''' When notifyCode is 1, the label returns to its stopped text and the device is closed, so the
    ''' next click starts with a fresh Open.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as mPlay_Click, keyed on mPlay's text, so the two buttons stay in step.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim GetSound As New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If GetSound.ShowDialog <> DialogResult.Cancel Then
                Dim SndFile As String
                SndFile = GetSound.NewFileName
                If (Not SndFile = Nothing) Then
                    AxMMControl1.FileName = SndFile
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

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click
        ' With no number chosen, the first picture is shown.
        FileIdx = Math.Max(ToolStripComboBox2.SelectedItem - 1, 0)
        GetNextPic()
    End Sub

    ''' <summary>
    ''' Opens the help file from the program folder, with this form as its parent.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim HlpFile As String
        HlpFile = Application.StartupPath + "\evtelorhelp.chm"
        Help.ShowHelp(Me, HlpFile)
    End Sub

    ''' <summary>
    ''' Same help file as the menu item.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim HlpFile As String
        HlpFile = Application.StartupPath + "\evtelorhelp.chm"
        Help.ShowHelp(Me, HlpFile)
    End Sub
End Class

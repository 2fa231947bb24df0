' Runs a colouring-book form. Pictures from the PaintBox folder are loaded one at a time and
' passed through image filters into the working bitmap MyImage, which Mainpic shows. The mouse
' handlers then fill, spray, draw freehand or stamp a chosen image into that bitmap. Load reads
' the saved agent and cursor choices through Init, lists the pictures and shows the first; the
' navigation handlers only move FileIdx and then call GetNextPic, which rebuilds MyImage and the
' ImageGraphics bound to it. Colour buttons set Myfillcolor or MyForeColor, tool buttons set
' SelectDrawing, and the mouse handlers read all three on each event.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Math
Imports System.IO
Imports System.Drawing.Pen

Public Class PaintBook
    '-------------------------
    'GDI SECTION
    Dim g As Graphics
    ''' <summary>
    ''' Draws into MyImage. It has to be recreated whenever MyImage is replaced, as GetNextPic does,
    ''' or later strokes would go to the bitmap that is no longer shown.
    ''' </summary>
    Dim ImageGraphics As Graphics
    ''' <summary>
    ''' The picture being painted, sized 540 by 532; Mainpic shows it and SavePic writes it.
    ''' </summary>
    Dim MyImage As Bitmap
    Dim SelectDrawing As DrawShapes
    ''' <summary>
    ''' True from a press on Mainpic until its release; MouseMove and MouseUp return at once while
    ''' it is False.
    ''' </summary>
    Dim DrawFlag As Boolean
    Dim MyCurrentPoint As Point
    ''' <summary>
    ''' End of the previous freehand segment; MouseMove draws from here to the pointer and then
    ''' moves it on.
    ''' </summary>
    Dim MyOldPoint As Point
    ''' <summary>
    ''' Press point; the Image tool's rectangle spans from here to MyCurrentPoint.
    ''' </summary>
    Dim MyOriginPoint As Point
    Dim MyForeColor As Color
    Dim MyBackColor As Color
    Dim Myfillcolor As Color
    Dim MyDrawingWidth As Integer
    '-------------------------
    Dim fnames() As String
    Dim FileNumbers As Integer
    ''' <summary>
    ''' Index into fnames of the picture on show; the navigation handlers wrap it within 0 to
    ''' FileNumbers - 1.
    ''' </summary>
    Dim FileIdx As Integer
    Dim rand As New Random
    Dim MyPen As Pen
    Dim MyBrush As Brush
    Dim SprayBrush As Brush
    ''' <summary>
    ''' Image chosen through ToolStripButton10 for the Image tool; Nothing until a file has been
    ''' picked.
    ''' </summary>
    Dim FillPic As Bitmap
    '-------------------------
    'MS AGENT SECTION'
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the loaded agent character. Init sets it from the saved file, GetNewAgent replaces
    ''' it, and the close handler passes it to UnloadAgent.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Public Sub New()
        InitializeComponent()
        AddHandler Mainpic.MouseUp, AddressOf Mainpic_MouseUp
        AddHandler Mainpic.MouseMove, AddressOf Mainpic_MouseMove
        AddHandler Mainpic.MouseDown, AddressOf Mainpic_MouseDown
    End Sub

    '-------------------------
    Private Sub PaintBook_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Cursor IsNot Cursors.Default Then Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub PaintBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ToolStripStatusLabel1.Text = "Select the color and fill the picture"
        'SET ICON'
        Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")

        'MS AGENT INITIALIZED'
        Init()
        ' Init has to run before this line because it sets TempMSagent, the name that loadAgent
        ' receives here.
        CtlAgent.loadAgent(TempMSagent)

        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with colors")
        CtlAgent.speakAgent("Select the tool and color to paint")
        ' Holds the UI thread while the agent speaks; the form takes no input during these three
        ' seconds.
        Threading.Thread.Sleep(3000)

        Dim i As Integer
        FileIdx = 0

        ' GetFiles returns every file in the folder in no guaranteed order. A file that is not an
        ' image is only rejected later, when GetNextPic fails to load it.
        ' A forward slash: the names are handed to libgdiplus, which takes no backslash paths.
        fnames = Directory.GetFiles(Application.StartupPath & "/PaintBox")
        'Counting files in the Paint Box folder and adding to go to picture
        FileNumbers = fnames.Length
        ' Items are the numbers 1 to FileNumbers, so choosing item n later sets FileIdx to n - 1.
        For i = 1 To FileNumbers
            ToolStripComboBox2.Items.Add(i)
        Next


        MyBrush = New SolidBrush(Myfillcolor)
        MyPen = New Pen(MyBrush, MyDrawingWidth)

        ' A blank canvas gives Mainpic and ImageGraphics a target before any picture loads;
        ' GetNextPic replaces it when the folder has files.
        MyImage = New Bitmap(540, 532)
        ' g paints on the control's surface only. Each Mainpic.Refresh repaints from Mainpic.Image
        ' and wipes what g drew, and the Image tool's drag preview relies on this.
        g = Mainpic.CreateGraphics
        Mainpic.Image = MyImage
        ImageGraphics = Graphics.FromImage(Mainpic.Image)
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)


        SelectDrawing = DrawShapes.FillFigures
        MyForeColor = Color.Black
        MyBackColor = Color.White
        MyDrawingWidth = CInt(3)
        Myfillcolor = Color.Green
        ' Shows the picture at FileIdx 0; with an empty folder GetNextPic closes the form instead.
        GetNextPic()

    End Sub

    ''' <summary>
    ''' A press starts a stroke at the pointer. FillFigures fills the area under it in MyImage with
    ''' Myfillcolor at once.
    ''' </summary>
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        DrawFlag = True
        MyOriginPoint = e.Location
        MyOldPoint = e.Location
        If SelectDrawing = DrawShapes.FillFigures Then
            ' Refresh is called after the fill so that Mainpic repaints from MyImage and the
            ' filled area appears.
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
        ' Moves without a button held do nothing.
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        If SelectDrawing = DrawShapes.Freehand Then
            MyPen = New Pen(MyForeColor, MyDrawingWidth)
            ' Each move adds one straight segment, so a fast drag becomes a chain of longer lines
            ' rather than a gap.
            ImageGraphics.DrawLine(MyPen, MyOldPoint, MyCurrentPoint)
        ElseIf SelectDrawing = DrawShapes.Spray Then
            SprayBrush = New SolidBrush(Myfillcolor)
            MyImageFilters.Spray(ImageGraphics, SprayBrush, e.Location, MyDrawingWidth)
        End If
        ' The order matters for the Image tool. Refresh first erases the previous preview, and
        ' then g draws FillPic in the rectangle DragRect builds from the press point and the
        ' pointer. The box therefore follows the drag instead of leaving copies behind.
        Mainpic.Refresh()
        If SelectDrawing = DrawShapes.Image Then g.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        ' Updated for every tool, so the next freehand segment starts where this one ended.
        MyOldPoint = MyCurrentPoint
    End Sub

    ''' <summary>
    ''' Image stamps FillPic into the dragged rectangle of MyImage on release.
    ''' </summary>
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A release with no matching press on Mainpic is ignored.
        If Not DrawFlag Then Exit Sub
        DrawFlag = False
        MyCurrentPoint = e.Location
        ' Unlike the g preview, this draws through ImageGraphics into MyImage, so the stamp
        ' survives the Refresh below.
        If SelectDrawing = DrawShapes.Image Then ImageGraphics.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        Mainpic.Refresh()
    End Sub

    ''' <summary>
    ''' Loads fnames(FileIdx) as the new canvas and rebinds ImageGraphics to it. Every navigation
    ''' handler sets FileIdx and then calls this method.
    ''' </summary>
    Private Sub GetNextPic()
        If FileNumbers > 0 Then
            ' Any exception from loading or filtering is caught and dropped; whatever was assigned
            ' before the failing step stays in place.
            Try
                BTNPicNo.Text = FileIdx + 1
                ' The file is scaled to the fixed 540 by 532 canvas whatever its own size.
                MyImage = New Bitmap(Image.FromFile(fnames(FileIdx)), 540, 532)
                ' Each filter is given a clone, and its result replaces MyImage.
                MyImage = MyImageFilters.Grayscale(CType(MyImage.Clone, Bitmap))
                MyImage = MyImageFilters.EdgeDifference(CType(MyImage.Clone, Bitmap), 10)
                Mainpic.Image = MyImage
                ' The old ImageGraphics still points at the previous bitmap, so a new one is made
                ' for this one.
                ImageGraphics = Graphics.FromImage(CType(MyImage, Image))
                ' The side picture shows the file as loaded, without the filters.
                PictureBox2.Image = Image.FromFile(fnames(FileIdx))

            Catch ex As Exception
            End Try

        Else
            ' Reached when the folder held no files, and also when FileNumbers is 0 after
            ' navigation. The agent says goodbye and the form closes.
            MessageBox.Show("Setup files tempered")
            CtlAgent.playAgent("wave")
            CtlAgent.speakAgent("Bye Bye come back soon")
            Threading.Thread.Sleep(5000)
            CtlAgent.UnloadAgent(TempMSagent)
            If Cursor IsNot Cursors.Default Then Cursor.Dispose()
            Me.Close()
        End If
    End Sub
    Private Sub Init()

        Dim fs1 As System.IO.FileStream
        Dim file1 As System.IO.StreamReader
        ' OpenOrCreate makes an empty file when none exists. ReadLine then returns Nothing, and
        ' the default name below is used.
        fs1 = New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", System.IO.FileMode.OpenOrCreate)
        file1 = New System.IO.StreamReader(fs1)

        Dim fs2 As System.IO.FileStream
        Dim file2 As System.IO.StreamReader
        fs2 = New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", System.IO.FileMode.OpenOrCreate)
        file2 = New System.IO.StreamReader(fs2)

        ' These locals shadow the fields of the same names, which is why the agent name is copied
        ' through Me.
        Dim TempMSagent As String
        Dim TempCursor As String

        Try
            file1.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            TempMSagent = file1.ReadLine()
            fs1.Close()
            file1.Close()
            Me.TempMSagent = TempMSagent
            If Me.TempMSagent Is Nothing Then
                Me.TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            file2.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
            TempCursor = file2.ReadLine()
            ' The first line of the cursor file is taken as a file name inside the MyCursors
            ' folder.
            Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
            fs2.Close()
            file2.Close()
        Catch ex As Exception
            ' On any failure in reading or loading, the stream is closed and the standard cursor
            ' is used.
            fs2.Close()
            Cursor = System.Windows.Forms.Cursors.Default
        End Try

       

    End Sub
    Private Sub GetNewCursor()
        Dim MyObject As New MyCursors
        CtlAgent.speakAgent("Let me get you cursors")
        Threading.Thread.Sleep(2000)

        ' Only a dialog that is not cancelled and returns a non-empty name changes the cursor.
        If MyObject.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = MyObject.NewCursor
            If TempCursor <> vbNullString Then
                Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub
    Private Sub GetNewAgent()
        Dim MyObject As New MSagents
        CtlAgent.speakAgent("Let me get you animation characters")
        Threading.Thread.Sleep(2000)

        If MyObject.ShowDialog <> Windows.Forms.DialogResult.Cancel Then


            If MyObject.MSagent <> vbNullString Then

                ' The current character is unloaded before the new one is loaded. TempMSagent is
                ' updated so that the unload on close targets the new character.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MyObject.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Have a fun with colors")

            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' The colour-box buttons set Myfillcolor, which the fill and spray tools use; the ButtonX
    ''' handlers further down set MyForeColor for freehand drawing.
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

    Private Sub cbBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNothers.Click
        CtlAgent.speakAgent("Lets select color of your choice")
        Threading.Thread.Sleep(3000)
        ' A cancelled dialog keeps the previous fill colour.
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Myfillcolor = ColorDialog1.Color()
        End If

    End Sub

    ''' <summary>
    ''' Sets the freehand pen colour only; MouseMove builds a new Pen from it on the next drag.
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

    Private Sub ButtonOthers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOthers.Click
        CtlAgent.speakAgent("Lets select color of your choice")
        Threading.Thread.Sleep(3000)
        If ColorDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            MyForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged

        ' The width is parsed from the text, so a typed width counts as well as a chosen item (3 to 15).
        Dim typedWidth As Integer
        ' Text that does not parse, such as an empty box, leaves the width unchanged.
        If Integer.TryParse(ToolStripComboBox1.Text, typedWidth) Then
            MyDrawingWidth = typedWidth
        End If

    End Sub

    ''' <summary>
    ''' Resets the session: it clears the screen and canvas, selects the black freehand pen of width
    ''' 3 and reloads the first picture, which replaces the cleared bitmap.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        SelectDrawing = DrawShapes.Freehand
        MyForeColor = Color.Black
        MyDrawingWidth = CInt(3)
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


    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' With 5 pictures, stepping back from index 0 gives -1, which wraps to 4.
        FileIdx -= 1
        If FileIdx < 0 Then
            FileIdx = FileNumbers - 1
        End If
        GetNextPic()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        FileIdx += 1
        ' With 5 pictures, stepping forward from index 4 gives 5, which wraps to 0.
        If FileIdx > FileNumbers - 1 Then
            FileIdx = 0
        End If
        GetNextPic()

    End Sub

    Private Sub NextPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPictureToolStripMenuItem.Click
        FileIdx += 1
        If FileIdx > FileNumbers - 1 Then
            FileIdx = 0
        End If
        GetNextPic()
    End Sub

    Private Sub PreviousPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousPictureToolStripMenuItem.Click
        FileIdx -= 1
        If FileIdx < 0 Then
            FileIdx = FileNumbers - 1
        End If
        GetNextPic()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' Next(0, FileNumbers) returns 0 to FileNumbers - 1; with no pictures it returns 0, and
        ' GetNextPic then takes its empty-folder branch.
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()
    End Sub

    Private Sub AnyPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnyPictureToolStripMenuItem.Click
        FileIdx = rand.Next(0, FileNumbers)
        GetNextPic()

    End Sub

    Private Sub ToolStripComboBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.TextChanged
        ' Items hold the numbers 1 to FileNumbers, so item 3 gives FileIdx 2.
        FileIdx = ToolStripComboBox2.SelectedItem - 1
        GetNextPic()
    End Sub


    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        SelectDrawing = DrawShapes.Freehand
        CtlAgent.speakAgent("Select the color from color pencils and paint the picture")
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        SelectDrawing = DrawShapes.FillFigures
        CtlAgent.speakAgent("Select the color from color box and fill the picture")
        Threading.Thread.Sleep(2000)
    End Sub

  
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        SelectDrawing = DrawShapes.Spray
        CtlAgent.speakAgent("Select the color from color box and spray on the picture")
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        CtlAgent.speakAgent("Select image to draw")
        Threading.Thread.Sleep(2000)
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            ' A cancelled dialog leaves FillPic as it was.
            FillPic = Image.FromFile(OpenFileDialog1.FileName)
        End If
        ' The check is on FillPic rather than on the dialog result. Cancelling therefore still
        ' switches to the Image tool if an image was chosen earlier, and stops here only if none
        ' ever was.
        If FillPic Is Nothing Then
            CtlAgent.speakAgent("No image selected to draw")
            Threading.Thread.Sleep(3000)
            Exit Sub
        End If
        SelectDrawing = DrawShapes.Image
        CtlAgent.speakAgent("Place mouse over the paint area and drag to draw")
        Threading.Thread.Sleep(3000)
    End Sub

    Private Sub SavePictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePictureToolStripMenuItem.Click
        SavePic()
    End Sub
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        SavePic()
    End Sub
    Private Sub SavePic()
        Dim ImgFormat As ImageFormat = Imaging.ImageFormat.Bmp
        Dim FileName As String
        Dim i As Integer
        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "/PaintBox"
        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            FileName = SaveFileDialog1.FileName
            ' For "C:\pics\cat.png", i is the index of the last dot, so the name becomes
            ' "C:\pics\cat" and then "C:\pics\cat.bmp". A name with no dot gives -1 and is kept
            ' whole.
            i = FileName.LastIndexOf(".")
            If i > 0 Then
                FileName = FileName.Substring(0, i)
            End If
            FileName = FileName & ".bmp"
            ' The canvas is always written as BMP, matching the extension forced above.
            MyImage.Save(FileName, ImgFormat)
        End If
    End Sub

    Private Sub AddNewPaintingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPaintingToolStripMenuItem.Click
        AddNewPic()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        AddNewPic()
    End Sub
    Private Sub AddNewPic()
        Dim TempObj As New AddPictures
        Dim CopyFromFile As String
        Dim CopyToFile As String
        Dim ImgTest As Bitmap
        Dim PicName As String

        If TempObj.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            CopyFromFile = TempObj.NewFileName
            PicName = TempObj.NewPicName
            Try
                ' Loading the file first checks that it is an image before anything is copied.
                ImgTest = Image.FromFile(CopyFromFile)
            Catch ex As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")
                Exit Sub
            End Try
            Try
                CopyToFile = Application.StartupPath & "\PaintBox\" & PicName
                ' File.Copy does not overwrite, so a name already in PaintBox ends here with the
                ' message below.
                File.Copy(CopyFromFile, CopyToFile)
            Catch ex As Exception
                MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
                Exit Sub
            End Try
            ' Only the file list and count are rebuilt here; FileIdx and the picture on show stay
            ' as they were.
            fnames = Directory.GetFiles(Application.StartupPath & "/PaintBox")
            FileNumbers = fnames.Length
        End If
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click

        Dim tempObj As New GetSoundFiles

        Dim music_title As String

        ' The caption doubles as the playback state: "Play Music - On" means nothing is playing,
        ' so this click opens and plays a chosen file, and any other caption stops and closes.
        If mPlay.Text = "Play Music - On" Then
            If tempObj.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                music_title = tempObj.NewFileName
                If music_title <> vbNullString Then

                    AxMMControl1.FileName = music_title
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

  

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim tempObj As New GetSoundFiles

        Dim music_title As String

        ' This handler reads the same mPlay caption, so it and the menu item share one on/off
        ' state.
        If mPlay.Text = "Play Music - On" Then
            If tempObj.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                music_title = tempObj.NewFileName
                If music_title <> vbNullString Then

                    AxMMControl1.FileName = music_title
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

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' On notify code 1 the caption is set back to its idle text and the device is closed, so
        ' the next click opens a file afresh.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Opens the compiled help file kept in the startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Values held by SelectDrawing; the mouse handlers branch on Freehand, Spray, FillFigures and
    ''' Image.
    ''' </summary>
    Public Enum DrawShapes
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

End Class

' Runs a paint window whose sheet is a 540 by 532 bitmap shown in Mainpic. Mouse handlers draw
' freehand lines, spray, flood fill or stamp a picture into that bitmap, depending on
' SelectDrawing. Two Graphics objects share the work: ImageGraphics writes into the bitmap, which
' is what Refresh repaints and SavePic writes, while g paints straight onto the control for
' previews that the next Refresh wipes. SelectTools decides whether the sixteen kit buttons pick a
' drawing mode and width or paint a background over the sheet. Load reads a saved agent name and
' cursor file, creates both Graphics objects and sets defaults that NewPaper repeats.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Partial Public Class MyCanvas
    ''' <summary>
    ''' Draws on the control's surface only, so whatever it paints is lost the next time Mainpic
    ''' repaints from its Image.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' Draws into MyImage, so its output survives repaints and is what SavePic writes to disk.
    ''' </summary>
    Dim ImageGraphics As Graphics
    ''' <summary>
    ''' The sheet itself, and also Mainpic.Image; its 540 by 532 size is repeated in DrawBG and in
    ''' the open-picture handler, so those must change together.
    ''' </summary>
    Dim MyImage As Bitmap
    Dim SelectDrawing As DrawShapes ' type
    ''' <summary>
    ''' The mouse handlers branch on Freehand, Spray, FillFigures and Image; with any other value a
    ''' drag only repaints the sheet.
    ''' </summary>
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
    Dim SelectTools As DrawTools
    ''' <summary>
    ''' Decides what a click on a kit button means: Painting picks a drawing mode or width,
    ''' Background paints that button's picture over the whole sheet.
    ''' </summary>
    Enum DrawTools
        Painting
        Background
        Shapes

    End Enum
    ''' <summary>
    ''' True between a press and its release on Mainpic; the move and up handlers ignore events
    ''' while it is False.
    ''' </summary>
    Dim DrawFlag As Boolean
    Dim MyCurrentPoint As Point
    Dim MyOldPoint As Point
    ''' <summary>
    ''' Fixed at the press, it is one corner of the rectangle the Image tool stamps, while
    ''' MyOldPoint moves with every segment.
    ''' </summary>
    Dim MyOriginPoint As Point
    Dim MyForeColor As Color
    Dim MyBackColor As Color
    Dim Myfillcolor As Color
    Dim MyDrawingWidth As Integer
    Dim MyPen As Pen
    Dim MyBrush As Brush
    Dim SprayBrush As Brush
    ''' <summary>
    ''' The picture the Image tool stamps and DrawBG paints. A background choice also overwrites it,
    ''' so after one the Image tool stamps that background picture.
    ''' </summary>
    Dim FillPic As Bitmap
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the current agent, kept so GetNewAgent can unload it before loading another.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Public Sub New()
        InitializeComponent()
        ' The mouse handlers have no Handles clause, so they are wired here, after
        ' InitializeComponent has created Mainpic.
        AddHandler Mainpic.MouseMove, AddressOf Mainpic_MouseMove
        AddHandler Mainpic.MouseDown, AddressOf Mainpic_MouseDown
        AddHandler Mainpic.MouseUp, AddressOf Mainpic_MouseUp
    End Sub

    Private Sub MyCanvas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Select tools,kits and draw on the paper"
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")

        ' Init runs first because it may close the form when the agent file cannot be read.
        Init()

        MyBrush = New SolidBrush(Me.Myfillcolor)

        MyPen = New Pen(MyBrush, MyDrawingWidth)

        ' picutebox area
        MyImage = New Bitmap(540, 532)

        ' Screen-only surface, used for previews and DrawBG.
        g = Mainpic.CreateGraphics()
        Mainpic.Image = MyImage

        ' Mainpic.Image is MyImage, so this Graphics writes into the bitmap the control shows and
        ' SavePic saves.
        ImageGraphics = Graphics.FromImage(Mainpic.Image)

        ' Both are cleared: the screen at once, and the bitmap so that later repaints and saves
        ' start from white too.
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)

        ' Draw Shapes -freehand
        SelectDrawing = DrawShapes.Freehand

        MyForeColor = System.Drawing.Color.Black
        MyBackColor = System.Drawing.Color.White
        MyDrawingWidth = 3
        Myfillcolor = Color.Green


        ' Shows the painting kit and sets SelectTools to Painting, so the kit buttons start as
        ' drawing tools.
        Call ButtonTool1_Click(sender, e)


    End Sub

    ''' <summary>
    ''' A press starts a stroke at the pointer. FillFigures fills the area under it in MyImage with
    ''' Myfillcolor at once.
    ''' </summary>
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' The flag stays set through the whole drag even for the fill tool, so moves still repaint
        ' until release.
        DrawFlag = True
        MyOriginPoint = e.Location
        MyOldPoint = e.Location
        If SelectDrawing = DrawShapes.FillFigures Then
            ' The fill happens once on the press; dragging afterwards adds nothing for this mode.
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
        ' Moves with no button held, or a press that began outside Mainpic, draw nothing.
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        If SelectDrawing = DrawShapes.Freehand Then
            ' A new pen each move picks up any colour or width changed since the last stroke.
            MyPen = New Pen(MyForeColor, MyDrawingWidth)
            ImageGraphics.DrawLine(MyPen, MyOldPoint, MyCurrentPoint)
        ElseIf SelectDrawing = DrawShapes.Spray Then
            SprayBrush = New SolidBrush(Myfillcolor)
            MyImageFilters.Spray(ImageGraphics, SprayBrush, e.Location, MyDrawingWidth)
        End If
        ' Refresh repaints from MyImage and erases the previous Image preview; the new preview
        ' below must come after it, or it would be wiped at once.
        Mainpic.Refresh()
        If SelectDrawing = DrawShapes.Image Then g.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        ' Each segment starts where the last ended, so strokes join: moves to (10,10), then
        ' (12,15), then (20,18) draw (10,10)-(12,15) and (12,15)-(20,18).
        MyOldPoint = MyCurrentPoint
    End Sub

    ''' <summary>
    ''' Image stamps FillPic into the dragged rectangle of MyImage on release.
    ''' </summary>
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A release without a matching press on Mainpic is ignored.
        If Not DrawFlag Then Exit Sub
        DrawFlag = False
        MyCurrentPoint = e.Location
        ' Unlike the preview on g, this copy goes into MyImage, so it stays and is saved.
        If SelectDrawing = DrawShapes.Image Then ImageGraphics.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
        Mainpic.Refresh()
    End Sub

    Private Sub Init()

        ' OpenOrCreate makes an empty file when none exists, so the read below gets Nothing
        ' instead of failing.
        Dim MyFile As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim MyFile1 As FileStream
        Dim rdr As New StreamReader(MyFile)
        MyFile1 = New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim rdr1 As New StreamReader(MyFile1)

        Dim hline As String
        Dim hline1 As String

        Try
            rdr.BaseStream.Seek(0, SeekOrigin.Begin)
            hline = rdr.ReadLine
            MyFile.Close()
            rdr.Close()

            TempMSagent = hline
            ' An empty or new agent file leaves the name as Nothing, and Merlin is used instead.
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any failure while reading the agent file shows a message and closes the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()

        End Try


        Try
            rdr1.BaseStream.Seek(0, SeekOrigin.Begin)
            hline1 = rdr1.ReadLine
            ' With an empty cursor file hline1 is Nothing, so the path ends at the MyCursors
            ' folder; that cannot be opened as a cursor, and the catch sets the default one.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + hline1)

            MyFile1.Close()

            rdr1.Close()

        Catch ex As Exception
            ' Closing the FileStream also releases the stream the reader wraps.
            MyFile1.Close()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub GetNewCursor()
        Dim ctlCursor As New MyCursors
        Dim result As DialogResult
        result = ctlCursor.ShowDialog()
        ' A Cancel leaves the cursor unchanged.
        If result <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = ctlCursor.NewCursor
            ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty string,
            ' so both a null and an empty name skip the change.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
            End If
        End If
        ' Holds the UI thread for two seconds before control returns to the window.
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub GetNewAgent()
        Dim agentDialog As New MSagents
        Dim result As DialogResult

        result = agentDialog.ShowDialog()
        If result <> Windows.Forms.DialogResult.Cancel Then

            ' As with the cursor, a null or empty agent name leaves the current agent in place.
            If agentDialog.MSagent <> Nothing Then
                ' Unloading must come before TempMSagent is overwritten, since that field is the
                ' only record of which agent is loaded.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = agentDialog.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Have a fun with colors")

            End If
        End If
        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Each colour button sets both colours: MyForeColor for freehand lines, Myfillcolor for flood
    ''' fill and spray.
    ''' </summary>
    Private Sub ButtonRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRed.Click
        ' Drawing Color - red color
        MyForeColor = Color.Red
        Myfillcolor = Color.Red


    End Sub

    Private Sub ButtonGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGreen.Click
        ' Drawing Color 
        MyForeColor = Color.Green
        Myfillcolor = Color.Green

    End Sub


    Private Sub ButtonBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlue.Click
        ' Drawing Color - blue color
        MyForeColor = Color.Blue
        Myfillcolor = Color.Blue

        ' The agent names the colour, then the UI thread waits a second.
        CtlAgent.speakAgent("Blue Color")
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlack.Click
        ' Drawing Color - black color
        MyForeColor = Color.Black
        Myfillcolor = Color.Black

    End Sub

    Private Sub ButtonBrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrown.Click
        ' Drawing Color - brown color
        MyForeColor = Color.Brown
        Myfillcolor = Color.Brown

    End Sub

    Private Sub ButtonYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonYellow.Click
        MyForeColor = Color.Yellow
        Myfillcolor = Color.Yellow
        CtlAgent.speakAgent("Yellow Color")
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub ButtonMagenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMagenta.Click
        MyForeColor = Color.Magenta
        Myfillcolor = Color.Magenta
    End Sub

    Private Sub ButtonPurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPurple.Click
        MyForeColor = Color.Purple
        Myfillcolor = Color.Purple
    End Sub

    Private Sub ButtonOrange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrange.Click
        MyForeColor = Color.Orange
        Myfillcolor = Color.Orange

    End Sub

    Private Sub ButtonOthers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOthers.Click
        'other color 
        If ColorDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            MyForeColor = ColorDialog1.Color
            Myfillcolor = ColorDialog1.Color

        End If

    End Sub

    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetNewCursor()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetNewAgent()
    End Sub

    Private Sub AnimationCharactersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetNewAgent()
    End Sub

    Private Sub SavePictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePictureToolStripMenuItem.Click
        SavePic()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        SavePic()
    End Sub

    ''' <summary>
    ''' The chosen picture is drawn into MyImage, so drawing goes on over it and SavePic writes it.
    ''' On Cancel the sheet stays as it was.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click, OpenPictureToolStripMenuItem.Click
        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        OpenFileDialog1.InitialDirectory = Application.StartupPath + "/PaintBox"
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            ' Image.FromFile keeps the file open until the image is disposed; Using disposes it
            ' once it has been copied into the sheet.
            Using Canvas As Image = Image.FromFile(OpenFileDialog1.FileName)
                ' The picture is stretched to the sheet's size whatever its shape: a 1080 by 266
                ' picture is halved in width and doubled in height.
                ImageGraphics.DrawImage(Canvas, 0, 0, 540, 532)
            End Using
            Mainpic.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The button and the Settings menu share one toggle: the menu item is checked while a song
    ''' plays, and the next click stops it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, MusicToolStripMenuItem.Click
        Dim tempObj As New GetSoundFiles
        Dim music_title As String

        ' The menu item's check mark is the only record of whether a song is playing.
        If Not MusicToolStripMenuItem.Checked Then
            If tempObj.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                music_title = tempObj.NewFileName
                ' A null or empty file name leaves the music off and the item unchecked.
                If music_title <> vbNullString Then
                    AxMMControl1.FileName = music_title
                    ' The MCI control must open the file before Play can start it.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    MusicToolStripMenuItem.Checked = True
                End If
            End If
        Else
            ' Stop and then Close release the file, so the next click can open another one.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            MusicToolStripMenuItem.Checked = False
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Opens the help file kept beside the program.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub SavePic()
        Dim PhotoFormat As System.Drawing.Imaging.ImageFormat
        ' The sheet is always written as a bitmap, whatever type the user picked in the dialog.
        PhotoFormat = Imaging.ImageFormat.Bmp
        Dim FileName As String
        Dim index As Integer

        ' The dialog opens in the paintbox folder under the program's start folder.
        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        SaveFileDialog1.InitialDirectory = Application.StartupPath + "/PaintBox"

        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            FileName = SaveFileDialog1.FileName
            ' Everything from the last dot onward is removed, then .bmp is added. For example,
            ' cat.png becomes cat.bmp and drawing becomes drawing.bmp. The index > 0 test keeps a
            ' name that starts with a dot from becoming just ".bmp", and a dot in a folder's name is
            ' not taken for an extension.
            index = FileName.LastIndexOf(".")
            ' With C:\my.pics\drawing the last dot is at 5 and the last separator at 10, so the
            ' test fails and the name becomes C:\my.pics\drawing.bmp.
            If (index > 0 AndAlso index > FileName.LastIndexOfAny("\/".ToCharArray())) Then
                FileName = FileName.Substring(0, index)
            End If
            FileName = FileName + ".bmp"

            ' Only what went into MyImage is saved; previews drawn on g are not part of it.
            MyImage.Save(FileName, PhotoFormat)

        End If


    End Sub

    ''' <summary>
    ''' Also called from Load and NewPaper to bring back the painting kit.
    ''' </summary>
    Private Sub ButtonTool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTool1.Click
        'the kit
        SelectTools = DrawTools.Painting

        ' Forward slashes: libgdiplus, which loads the pictures, takes no backslash paths.
        ButtonKit1.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon1.ico")
        ButtonKit2.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon4.ico")
        ButtonKit3.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon2.png")
        ButtonKit4.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon3.ico")
        ButtonKit5.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon5.png")
        ButtonKit6.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon6.png")
        ButtonKit7.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon7.png")
        ButtonKit8.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/icons/icon8.png")

        ' Painting uses the first eight buttons; the other eight are hidden so their background
        ' handlers cannot fire in this mode.
        ButtonKit1.visible = True
        ButtonKit2.visible = True
        ButtonKit3.visible = True
        ButtonKit4.visible = True
        ButtonKit5.visible = True
        ButtonKit6.visible = True
        ButtonKit7.visible = True
        ButtonKit8.visible = True

        ButtonKit9.visible = False
        ButtonKit10.visible = False
        ButtonKit11.visible = False
        ButtonKit12.visible = False
        ButtonKit13.visible = False
        ButtonKit14.visible = False
        ButtonKit15.visible = False
        ButtonKit16.visible = False

    End Sub

    Private Sub ButtonTool2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTool2.Click
        'Background now
        SelectTools = DrawTools.Background

        ' Each button's picture is loaded from its own file, and the kit handlers later reuse that
        ' same picture as FillPic.
        ButtonKit1.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg1.bmp")
        ButtonKit2.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg2.bmp")
        ButtonKit3.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg3.bmp")
        ButtonKit4.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg4.bmp")
        ButtonKit5.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg5.bmp")
        ButtonKit6.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg6.bmp")
        ButtonKit7.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg7.bmp")
        ButtonKit8.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg8.bmp")
        ButtonKit9.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg9.bmp")
        ButtonKit10.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg10.bmp")
        ButtonKit11.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg11.bmp")
        ButtonKit12.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg12.bmp")
        ButtonKit13.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg13.bmp")
        ButtonKit14.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg14.bmp")
        ButtonKit15.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg15.bmp")
        ButtonKit16.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/Backgrounds/bg16.bmp")

        ' The background kit is the only one that shows all sixteen buttons.
        ButtonKit1.visible = True
        ButtonKit2.visible = True
        ButtonKit3.visible = True
        ButtonKit4.visible = True
        ButtonKit5.visible = True
        ButtonKit6.visible = True
        ButtonKit7.visible = True
        ButtonKit8.visible = True
        ButtonKit9.visible = True
        ButtonKit10.visible = True
        ButtonKit11.visible = True
        ButtonKit12.visible = True
        ButtonKit13.visible = True
        ButtonKit14.visible = True
        ButtonKit15.visible = True
        ButtonKit16.visible = True

    End Sub

    Private Sub ButtonTool3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTool3.Click
        'Shapes now
        SelectTools = DrawTools.Shapes

        ' The shapes kit shows eleven buttons and hides the last five.
        ButtonKit1.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/line.bmp")
        ButtonKit2.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/triangle.png")
        ButtonKit3.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/circle.png")
        ButtonKit4.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/diamond.png")
        ButtonKit5.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/Pentagon.png")
        ButtonKit6.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/oval.png")
        ButtonKit7.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/rectangle.png")
        ButtonKit8.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/square.png")

        ButtonKit9.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/Hexagon.bmp")
        ButtonKit10.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/Octgon.bmp")
        ButtonKit11.BackgroundImage = System.Drawing.Image.FromFile(Application.StartupPath & "/Canvas/shapes/Parallel.bmp")

        ButtonKit1.visible = True
        ButtonKit2.visible = True
        ButtonKit3.visible = True
        ButtonKit4.visible = True
        ButtonKit5.visible = True
        ButtonKit6.visible = True
        ButtonKit7.visible = True
        ButtonKit8.visible = True
        ButtonKit9.visible = True
        ButtonKit10.visible = True
        ButtonKit11.visible = True

        ButtonKit12.visible = False
        ButtonKit13.visible = False
        ButtonKit14.visible = False
        ButtonKit15.visible = False
        ButtonKit16.visible = False

    End Sub

    Private Sub DrawBG()
        ' The rectangle matches MyImage's 540 by 532 size, so the picture is stretched to cover
        ' the whole sheet, and anything drawn before is painted over.
        Dim MyRectangle As Rectangle = New Rectangle(0, 0, 540, 532)
        ' Painting the screen as well as the bitmap shows the new background without waiting for a
        ' refresh.
        g.DrawImage(FillPic, MyRectangle)
        ImageGraphics.DrawImage(FillPic, MyRectangle)

    End Sub

    Private Sub ButtonKit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit1.Click

        ' With the painting kit shown this is the pencil: freehand drawing at the current width.
        If SelectTools = DrawTools.Painting Then
            ' pencil
            CtlAgent.speakAgent("Selected pencils")
            System.Threading.Thread.Sleep(2000)

            SelectDrawing = DrawShapes.Freehand
        End If

        If SelectTools = DrawTools.Background Then
            ' In the background kit the button's own picture becomes the sheet, so what the child
            ' sees on the button is what gets painted.
            FillPic = ButtonKit1.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit2.Click
        If SelectTools = DrawTools.Painting Then
            CtlAgent.speakAgent("Selected brush to fill the colors")
            System.Threading.Thread.Sleep(2000)

            ' Selects flood fill, which the press handler applies at the clicked point.
            SelectDrawing = DrawShapes.FillFigures
        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit2.BackgroundImage
            DrawBG()
        End If


    End Sub

    Private Sub ButtonKit3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit3.Click
        If SelectTools = DrawTools.Painting Then
            ' Selects spray, which scatters dots of Myfillcolor around the pointer on each move
            ' while the button is held.
            SelectDrawing = DrawShapes.Spray
        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit3.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit4.Click
        'Image
        If SelectTools = DrawTools.Painting Then
            If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                ' Every stamp draws this picture, which stays loaded until another one replaces
                ' it.
                FillPic = Image.FromFile(OpenFileDialog1.FileName)
            End If
            ' On Cancel FillPic keeps its earlier picture, possibly a background, and the Image
            ' tool is still chosen whenever one is present.
            If FillPic IsNot Nothing Then
                Me.SelectDrawing = DrawShapes.Image
            End If
        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit4.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit5.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            ' Buttons five to eight choose freehand at widths 3, 6, 9 and 12, which take effect on
            ' the next move because the pen is rebuilt there.
            MyDrawingWidth = 3

        End If
        ' In the background kit each button from here on paints its own picture, the same way as
        ' the first four.
        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit5.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit6.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 6

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit6.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit7.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 9

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit7.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit8.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit8.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit9.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        ' Among the buttons from nine onward, only the background kit shows all of them, so this
        ' branch is the one a click reaches in that kit.
        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit9.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit10.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit10.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit11.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit11.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit12.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit12.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit13.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit13.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit14.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit14.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit15.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit15.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ButtonKit16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKit16.Click
        If SelectTools = DrawTools.Painting Then
            SelectDrawing = DrawShapes.Freehand
            MyDrawingWidth = 12

        End If

        If SelectTools = DrawTools.Background Then
            FillPic = ButtonKit16.BackgroundImage
            DrawBG()
        End If

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' The toolbar buttons and the menu item all start a new sheet through NewPaper.
        NewPaper(sender, e)

    End Sub

    Private Sub NewPictureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPictureToolStripMenuItem.Click
        NewPaper(sender, e)


    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        NewPaper(sender, e)

    End Sub

    Private Sub NewPaper(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clearing both surfaces wipes the sheet on screen and in the bitmap, so a later save
        ' starts from white.
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)

        ' Draw Shapes -freehand
        SelectDrawing = DrawShapes.Freehand

        ' The same defaults as Load: black lines, width 3 and green fill, so a new sheet starts
        ' like a fresh start of the window.
        MyForeColor = System.Drawing.Color.Black
        MyBackColor = System.Drawing.Color.White
        MyDrawingWidth = 3
        Myfillcolor = Color.Green

        ' Brings back the painting kit in case the background or shapes kit was showing; music,
        ' cursor, agent and FillPic are left as they were.
        Call ButtonTool1_Click(sender, e)


    End Sub
   
End Class

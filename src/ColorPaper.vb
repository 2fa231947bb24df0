Imports System.IO
''' <summary>
''' Drawing paper form. Colour buttons set the pencil or fill colour, tool buttons set
''' SelectDrawing, and the picture is kept in MyImage.
''' </summary>
Public Class ColorPaper
    '---declare variables---
    Private g As Graphics        'graphics objects for PictureBoxes
    ''' <summary>
    ''' Draws into MyImage; g draws only on the control surface.
    ''' </summary>
    Private ImageGraphics As Graphics

    Private MyImage As Bitmap 'picture boxes image
    Private FillPic As Bitmap 'backcolor pic
    ''' <summary>
    ''' The tool buttons in this form select only Freehand, Line, Circle, Rectangle, FillFigures and
    ''' Image.
    ''' </summary>
    Enum DrawShapes ' enumeration for drwing shapes
        Freehand ' pen
        Line 'line
        Circle 'Circle or ellipse
        Rectangle 'Rectangle or square
        Text ' showing text
        Spray ' spray look
        FillFigures ' filling color in a figure
        Image ' background image of picture box
        Arc
        Icon
        Copy
    End Enum
    Private SelectDrawing As DrawShapes 'holds current selected drawing 
    Private DrawFlag As Boolean 'indicates when drawing is active
    Private MyPen As Pen 'pen  object
    Private MyBrush As Brush 'brush 
    Private MyCurrentPoint As Point 'current point location
    Private MyOldPoint As Point ' last point location
    Private MyOriginPoint As Point 'store the point at which mouse down event occured
    Private MyForeColor As Color 'stores foreground color
    Private MyBackColor As Color 'stores background color
    Private MyFontColor As Color 'stores font color
    Private MyFillStyle As Integer 'stores fill style
    Private MyDrawStyle As Integer ' stores draw style
    Private MyDrawingWidth As Integer ' drawing width
    Private Myfillcolor As Color
    Private hdc As IntPtr
    Private CtlAgent As New MyAgentFunctions()
    Private TempMSagent As String
    Private TempCursor As String
    '---8 way flood fill---
    Declare Auto Function ExtFloodFill Lib "GDI32.DLL" (ByVal hWnd As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal tColor As Int64, ByVal Fillmode As Int32) As Int32

    ''' <summary>
    ''' The paper's mouse handlers are attached here, after InitializeComponent has created MainPic.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler MainPic.MouseUp, AddressOf MainPic_MouseUp
        AddHandler MainPic.MouseMove, AddressOf MainPic_MouseMove
        AddHandler MainPic.MouseDown, AddressOf MainPic_MouseDown
    End Sub

    ''' <summary>
    ''' Init must run first; it sets TempMSagent from the cookie file that loadAgent uses next.
    ''' </summary>
    Private Sub ColorPaper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()

        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Use mouse to draw on paper and a have fun with colors")
        ' Blocks the UI thread for 5 seconds; the form does not respond during the wait.
        System.Threading.Thread.Sleep(5000)
        'image box pictutre
        MyImage = New Bitmap(472, 464)
        'picture box
        g = MainPic.CreateGraphics()
        ' MainPic shows MyImage, so what ImageGraphics draws into the bitmap appears on the paper
        ' and is what gets saved.
        MainPic.Image = MyImage
        'set up graphics object
        ImageGraphics = Graphics.FromImage(MyImage)

        'clear the picturebox
        g.Clear(Color.White)
        'clear pic box image
        ImageGraphics.Clear(Color.White)

        'set variables and objects to default values
        'draw freehand by default
        SelectDrawing = DrawShapes.Freehand
        'backgroundcolor of control will be white
        MyBackColor = Color.White
        'foreground color will be black
        MyForeColor = Color.Black
        'solid fill style
        MyFillStyle = 1
        'hollow draw style
        MyDrawStyle = 0
        'three pixel wide pen objects
        MyDrawingWidth = 3
        'default fill color is transparent
        Myfillcolor = Color.Transparent
        'default font color
        MyFontColor = Color.Black
        'set the Myfillcolor as a brush object

        MyBrush = New SolidBrush(Myfillcolor)
        'initialize pen object
        MyPen = New Pen(MyBrush, MyDrawingWidth)

    End Sub
    ''' <summary>
    ''' A press starts a stroke at the pointer. FillFigures fills the area under it at once, in
    ''' managed code: the GDI32 ExtFloodFill declared above can't be had off Windows.
    ''' </summary>
    Private Sub MainPic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        DrawFlag = True
        MyOriginPoint = e.Location
        MyOldPoint = e.Location
        MyCurrentPoint = e.Location
        If SelectDrawing = DrawShapes.FillFigures Then
            MyImageFilters.FloodFill(MyImage, e.Location, Myfillcolor)
            MainPic.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Freehand draws into MyImage from the last point. Line, Rectangle, Circle and Image are only
    ''' shown on the screen surface g while dragging; MouseUp draws them into MyImage.
    ''' </summary>
    Private Sub MainPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        If SelectDrawing = DrawShapes.Freehand Then
            MyPen = New Pen(MyForeColor, MyDrawingWidth)
            ImageGraphics.DrawLine(MyPen, MyOldPoint, MyCurrentPoint)
            MainPic.Refresh()
        ElseIf SelectDrawing <> DrawShapes.FillFigures Then
            MainPic.Refresh()
            DrawShape(g)
        End If
        MyOldPoint = MyCurrentPoint
    End Sub

    Private Sub MainPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        DrawFlag = False
        MyCurrentPoint = e.Location
        If SelectDrawing <> DrawShapes.Freehand And SelectDrawing <> DrawShapes.FillFigures Then
            DrawShape(ImageGraphics)
        End If
        MainPic.Refresh()
    End Sub

    ''' <summary>
    ''' Draws the Line, Rectangle, Circle or Image from MyOriginPoint to MyCurrentPoint. The pen and
    ''' brush are built here, because the ones made in Load predate the colours and width.
    ''' </summary>
    Private Sub DrawShape(ByVal gr As Graphics)
        Dim r As Rectangle = Rectangle.FromLTRB(Math.Min(MyOriginPoint.X, MyCurrentPoint.X), Math.Min(MyOriginPoint.Y, MyCurrentPoint.Y), Math.Max(MyOriginPoint.X, MyCurrentPoint.X), Math.Max(MyOriginPoint.Y, MyCurrentPoint.Y))
        MyPen = New Pen(MyForeColor, MyDrawingWidth)
        MyBrush = New SolidBrush(Myfillcolor)
        Select Case SelectDrawing
            Case DrawShapes.Line
                gr.DrawLine(MyPen, MyOriginPoint, MyCurrentPoint)
            Case DrawShapes.Rectangle
                gr.FillRectangle(MyBrush, r)
                gr.DrawRectangle(MyPen, r)
            Case DrawShapes.Circle
                gr.FillEllipse(MyBrush, r)
                gr.DrawEllipse(MyPen, r)
            Case DrawShapes.Image
                gr.DrawImage(FillPic, r)
        End Select
    End Sub

    Private Sub cpBTNred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNred.Click
        ' set myforecolor to red
        MyForeColor = Color.Red
        CtlAgent.speakAgent("Red")

    End Sub

    Private Sub cpBTNlime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNlime.Click
        ' set myforecolor to lime
        MyForeColor = Color.Lime
        CtlAgent.speakAgent("Lime")

    End Sub
    Private Sub cpBTNblue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNblue.Click
        ' set myforecolor to blue
        MyForeColor = Color.Blue
        CtlAgent.speakAgent("Blue")

    End Sub
    Private Sub cpBTNBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNBlack.Click
        ' set myforecolor to black
        MyForeColor = Color.Black
        CtlAgent.speakAgent("Black")

    End Sub
    Private Sub bpBTNBrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bpBTNBrown.Click
        ' set myforecolor to brown
        MyForeColor = Color.Brown
        CtlAgent.speakAgent("Brown")

    End Sub
    Private Sub cpBTNyollow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNyollow.Click
        ' set myforecolor to yellow
        MyForeColor = Color.Yellow
        CtlAgent.speakAgent("Yellow")

    End Sub
    Private Sub cpBTNspg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNspg.Click
        ' set myforecolor to megenta
        MyForeColor = Color.Magenta
        CtlAgent.speakAgent("Magenta")

    End Sub
    Private Sub cpBTNpurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNpurple.Click
        ' set myforecolor to purple
        MyForeColor = Color.Purple
        CtlAgent.speakAgent("Purple")

    End Sub

    Private Sub cpBTNoranger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNoranger.Click
        ' set myforecolor to orange
        MyForeColor = Color.Orange
        CtlAgent.speakAgent("Orange")

    End Sub

    Private Sub cpBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpBTNothers.Click
        ' get the color dialog1 color to assign to my forecolor
        Dim result As DialogResult = ColorDialog1.ShowDialog()
        ' A cancelled dialog keeps the previous pencil colour.
        If (result <> DialogResult.Cancel) Then
            MyForeColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub cbBTNred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNred.Click
        ' set myfillcolor to red
        Myfillcolor = Color.Red
        CtlAgent.speakAgent("Red")

    End Sub
    Private Sub cbBTNlime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNlime.Click
        ' set myfillcolor to lime
        Myfillcolor = Color.Lime
        CtlAgent.speakAgent("Lime")

    End Sub
    Private Sub cbBTNblue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNblue.Click
        ' set myfillcolor to blue
        Myfillcolor = Color.Blue
        CtlAgent.speakAgent("Blue")

    End Sub
    Private Sub cbBTNblack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNblack.Click
        ' set myfillcolor to black
        Myfillcolor = Color.Black
        CtlAgent.speakAgent("Black")

    End Sub
    Private Sub cbBTNbrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNbrown.Click
        ' set myfillcolor to brown
        Myfillcolor = Color.Brown
        CtlAgent.speakAgent("Brown")

    End Sub
    Private Sub cbBTNyellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNyellow.Click
        'set myfillcolor to yellow
        Myfillcolor = Color.Yellow
        CtlAgent.speakAgent("Yellow")

    End Sub
    Private Sub cbBTNspg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNspg.Click
        ' set myfillcolor to megenta
        Myfillcolor = Color.Magenta
        CtlAgent.speakAgent("Megenta")

    End Sub
    Private Sub cbBTNpurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNpurple.Click
        ' set myfillcolor to purple
        Myfillcolor = Color.Purple
        CtlAgent.speakAgent("Purple")

    End Sub
    Private Sub cbBTNorange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNorange.Click
        ' set myfillcolor to orange
        Myfillcolor = Color.Orange
        CtlAgent.speakAgent("Orange")

    End Sub
    Private Sub cbBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBTNothers.Click
        ' get the color dialog1 color to assign to myfillcolor
        Dim result As DialogResult = ColorDialog1.ShowDialog()
        ' A cancelled dialog keeps the previous fill colour.
        If (result <> DialogResult.Cancel) Then
            Myfillcolor = ColorDialog1.Color
        End If

    End Sub

    ''' <summary>
    ''' The range is 1 to 8 from the designer; the tool strip combo box writes the same
    ''' MyDrawingWidth, so whichever control changed last sets the width.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' set new pen width
        MyDrawingWidth = Convert.ToInt32(NumericUpDown1.Value)


    End Sub

    ''' <summary>
    ''' Handles the fill tool button and selects FillFigures.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNFillFig.Click
        SelectDrawing = DrawShapes.FillFigures
        CtlAgent.speakAgent("Selected fill to draw")
        CtlAgent.speakAgent("Select the color from color box and click inside a figure on the paper")
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub tbBTNRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNRectangle.Click
        SelectDrawing = DrawShapes.Rectangle
        CtlAgent.speakAgent("Selected rectangle to draw")
        CtlAgent.speakAgent("Place mouse over the paper and drag to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub tbBTNFreehand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNFreehand.Click
        SelectDrawing = DrawShapes.Freehand
        CtlAgent.speakAgent("Selected pencil to draw")
        CtlAgent.speakAgent("Select the color from color pencil and draw on the paper")

        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub tbBTNLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNLine.Click
        SelectDrawing = DrawShapes.Line
        CtlAgent.speakAgent("Selected lines to draw")
        CtlAgent.speakAgent("Place mouse over the paper and drag to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub tbBTNCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNCircle.Click
        SelectDrawing = DrawShapes.Circle
        CtlAgent.speakAgent("Selected circle to draw")
        CtlAgent.speakAgent("Place mouse over the paper and drag to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click

        Dim agentForm As New MSagents()
        Dim result As DialogResult = agentForm.ShowDialog()
        ' In VB, "<> Nothing" on a string is false for both Nothing and an empty string, so an
        ' empty choice keeps the current agent.
        If (result <> DialogResult.Cancel AndAlso agentForm.MSagent <> Nothing) Then
            ' The old agent is unloaded before the new name replaces TempMSagent, because
            ' afterwards its name is lost.
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = agentForm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Lets have fun with colors")

        End If
        System.Threading.Thread.Sleep(2000)
    End Sub
    Private Sub ColorPaper_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub tbBTNPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBTNPic.Click
        CtlAgent.speakAgent("Select image to draw")
        System.Threading.Thread.Sleep(2000)

        Dim result As DialogResult = OpenFileDialog1.ShowDialog
        If (result <> DialogResult.Cancel) Then
            Dim newPic As Bitmap = Image.FromFile(OpenFileDialog1.FileName)
            If (FillPic IsNot Nothing) Then
                FillPic.Dispose()
            End If
            FillPic = newPic
        End If
        ' A cancelled dialog leaves FillPic as it was, so a picture chosen earlier still switches
        ' to Image mode.
        If (FillPic Is Nothing) Then
            CtlAgent.speakAgent("No image selected to draw")
            System.Threading.Thread.Sleep(3000)
        Else
            SelectDrawing = DrawShapes.Image
            CtlAgent.speakAgent("Place mouse over the paper and drag to draw")
            System.Threading.Thread.Sleep(3000)
        End If

    End Sub

    ''' <summary>
    ''' Whatever extension the user types, the file is always written as a bitmap with a .bmp
    ''' extension.
    ''' </summary>
    Private Sub mSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSave.Click
        ' configure save dialog box
        Dim MyIndex As Integer ' used to store the perdot position in filename
        Dim SaveImageFormat As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Bmp
        Dim MyFileName As String ' hold the file name
        Dim result As DialogResult
        'start in the paintbox folder
        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "/PaintBox"

        'show it 
        result = SaveFileDialog1.ShowDialog
        If (result <> DialogResult.Cancel) Then
            'save the image under the new filename
            MyFileName = SaveFileDialog1.FileName 'get name chosen by user

            'remove extension (after period) if any

            MyIndex = MyFileName.LastIndexOf(".")
            ' Index 0 would be a leading period, which is kept; e.g. "C:\paintbox\cat.png" becomes
            ' "C:\paintbox\cat.bmp".
            If (MyIndex > 0 AndAlso MyIndex > MyFileName.LastIndexOfAny("\/".ToCharArray())) Then
                MyFileName = MyFileName.Substring(0, MyIndex) 'remove extension
            End If
            MyFileName = MyFileName & ".bmp"
            ' Only MyImage is saved, so anything drawn through g alone (the screen surface) is not
            ' in the file.
            MyImage.Save(MyFileName, SaveImageFormat)

        End If
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mMoveagent.Click
        Dim tempAgentLoc As New MoveAgent
        Dim result As DialogResult = tempAgentLoc.ShowDialog()
        If (result <> DialogResult.Cancel) Then
            Dim tempx As Integer = tempAgentLoc.TempLocX
            Dim tempy As Integer = tempAgentLoc.TempLocY
            CtlAgent.MoveAgent(tempx, tempy)
        End If

    End Sub

    Private Sub mCursor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim tempcur As New MyCursors
        Dim result As DialogResult = tempcur.ShowDialog()
        If (result <> DialogResult.Cancel) Then
            TempCursor = tempcur.NewCursor
            'change the cursor.
            If TempCursor <> Nothing Then
                ' Cursor files are looked up in the MyCursors folder under the startup path, the
                ' same place Init reads from.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub mPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim temp As New GetSoundFiles
        Dim tempstr As String
        ' The menu text doubles as the play state; ToolStripButton1_Click and AxMMControl1_Done
        ' read or set the same two strings, so they must match exactly.
        If (mPlay.Text = "Play Music - On") Then
            Dim result As DialogResult = temp.ShowDialog
            If (result <> DialogResult.Cancel) Then
                tempstr = temp.NewFileName
                If (tempstr <> Nothing) Then
                    AxMMControl1.FileName = tempstr
                    ' The device must be opened with the file name before Play is sent.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"

                End If
            End If

        Else
            ' Closing after stop lets the next Open load a different file.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"

        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Only notifyCode 1 resets the menu text; other codes leave it as it is.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub
    ''' <summary>
    ''' Reads the last chosen agent and cursor names from the cookie files. OpenOrCreate makes an
    ''' empty file when one is missing.
    ''' </summary>
    Private Sub Init()
        'read msAgent cookie file stored in root directory
        Dim fs As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim cursorfs As FileStream
        Dim sr As New StreamReader(fs)
        cursorfs = New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim cursorsr As New StreamReader(cursorfs)
        Dim cookie As String
        Dim cursorcookie As String
        Try ' to read the file
            'move to the start
            sr.BaseStream.Seek(0, SeekOrigin.Begin)
            ' read the cookie 
            cookie = sr.ReadLine
            fs.Close()
            sr.Close()

            TempMSagent = cookie
            ' An empty cookie file makes ReadLine return Nothing, so the default agent name is
            ' used.
            If (TempMSagent Is Nothing) Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        'read last cursor choosen
        Try
            cursorsr.BaseStream.Seek(0, SeekOrigin.Begin)
            cursorcookie = cursorsr.ReadLine
            ' Any failure building the saved cursor falls through to the default cursor below.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & cursorcookie)
            cursorfs.Close()
            cursorsr.Close()
        Catch ex As Exception
            cursorfs.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub MnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same logic as mPlay_Click; change the two together.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim temp As New GetSoundFiles
        Dim tempstr As String
        If (mPlay.Text = "Play Music - On") Then
            Dim result As DialogResult = temp.ShowDialog
            If (result <> DialogResult.Cancel) Then
                tempstr = temp.NewFileName
                If (tempstr <> Nothing) Then
                    AxMMControl1.FileName = tempstr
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

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Same logic as mCursor_Click; change the two together.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim tempcur As New MyCursors
        Dim result As DialogResult = tempcur.ShowDialog()
        If (result <> DialogResult.Cancel) Then
            TempCursor = tempcur.NewCursor
            'change the cursor.
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If
        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Same logic as mSpeechChar_Click; change the two together.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim agentForm As New MSagents()
        Dim result As DialogResult = agentForm.ShowDialog()
        If (result <> DialogResult.Cancel AndAlso agentForm.MSagent <> Nothing) Then
            CtlAgent.UnloadAgent(TempMSagent)
            TempMSagent = agentForm.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
            CtlAgent.speakAgent("Lets have fun with colors")

        End If
        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' The fill colour and both width controls are left as they are; the next change to either
    ''' width control replaces the 3.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        'clear the picturebox
        g.Clear(Color.White)
        'clear pic box image
        ImageGraphics.Clear(Color.White)

        'set variables and objects to default values
        'draw freehand by default
        SelectDrawing = DrawShapes.Freehand
        'foreground color will be black
        MyForeColor = Color.Black
        'three pixel wide pen objects
        MyDrawingWidth = 3

    End Sub

    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        ' Items are the strings "3" to "15" and the text is parsed, so choosing
        ' "7" gives a width of 7.
        Dim typedWidth As Integer
        If Integer.TryParse(ToolStripComboBox1.Text, typedWidth) Then
            MyDrawingWidth = typedWidth
        End If
    End Sub
End Class

''' <summary>
''' Lets a user browse picture categories, hear item names spoken by an agent helper, and stamp a
''' chosen picture onto a 416 by 368 working bitmap by dragging. A category radio button sets
''' CurrOption. PopulateListBox then fills ListBox1 from the matching lines of
''' Worldaround\myworld.dat, and GetNextPic, NxtBTN and PrvBTN turn a list entry into a file name
''' through FindPicFile and load that file, scaled, into MyImage, which MainPic shows and
''' ImageGraphics draws into. Handlers share state through fields: FileIdx and FileNumbers track the
''' list position, PicName holds the last resolved file name, and SpeakFlag keeps list selection
''' quiet while a category loads. Button2 loads the current picture into FillPic and arms the mouse
''' handlers, and Button3 reloads OriginalPic to discard what was stamped.
''' </summary>
Public Class WorldAround

    ''' <summary>
    ''' The three mouse handlers carry no Handles clause, so they are attached here, after
    ''' InitializeComponent has created MainPic; MouseDown, MouseMove and MouseUp together make up
    ''' one drag.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler MainPic.MouseUp, AddressOf MainPic_MouseUp
        AddHandler MainPic.MouseMove, AddressOf MainPic_MouseMove
        AddHandler MainPic.MouseDown, AddressOf MainPic_MouseDown
    End Sub

    ''' <summary>
    ''' Screen graphics of MainPic, used to clear it at load and to draw the live drag preview; it
    ''' is disposed and re-created whenever a new picture is loaded into MyImage.
    ''' </summary>
    Dim g As Graphics

    'We'll draw on this bitmap
    Dim ImageGraphics As Graphics

    'Bitmap to draw
    Dim MyImage As Bitmap

    'Temporary image used when needed
    Dim TempImage As Bitmap

    'Choose the type of drawing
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

    'Variable to contain one of my shapes
    Dim SelectDrawing As DrawShapes

    'Flag for the picturebox
    Dim DrawFlag As Boolean


    'Flag when the left mouse is pressed
    Dim DownFlag As Boolean

    ''' <summary>
    ''' While False, ListBox1_SelectedIndexChanged does nothing. Each category handler clears it
    ''' around PopulateListBox and GetNextPic so the automatic selection of the first item is not
    ''' spoken, then sets it again.
    ''' </summary>
    Dim SpeakFlag As Boolean

    'Pen for drawing
    Dim MyPen As Pen

    'Brush for drawing
    Dim MyBrush As Brush
    ''' <summary>
    ''' MyOriginPoint is the mouse-down location and MyCurrentPoint the latest location of a drag,
    ''' both in MainPic client coordinates; the two corners go to MyImageFilters.DragRect.
    ''' </summary>
    Dim MyCurrentPoint As Point
    Dim MyOldPoint As Point
    Dim MyOriginPoint As Point
    Dim MyForeColor As System.Drawing.Color
    Dim MyBackColor As System.Drawing.Color
    Dim MyFontColor As System.Drawing.Color
    Dim MyFillStyle As Integer
    Dim MyDrawStyle As Integer
    Dim MyDrawingWidth As Integer
    Dim Myfillcolor As System.Drawing.Color
    Dim hdc As IntPtr
    ''' <summary>
    ''' One agent helper shared by every handler; the name of the loaded agent is kept in
    ''' TempMSagent so that the same name can be unloaded before another agent is loaded.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Filled by Init from the first line of AgentCookie.dat, or set to "Merlin" when that file has
    ''' no line.
    ''' </summary>
    Dim TempMSagent As String
    Dim TempCursor As String

    Dim fnames() As String
    ''' <summary>
    ''' Number of entries in ListBox1 for the current category; at 0 the navigation buttons do
    ''' nothing.
    ''' </summary>
    Dim FileNumbers As Integer


    ''' <summary>
    ''' Index in ListBox1 of the picture shown in MainPic; NxtBTN and PrvBTN wrap it around both
    ''' ends of the list.
    ''' </summary>
    Dim FileIdx As Integer
    ''' <summary>
    ''' Picture stamped by a drag on MainPic, loaded by Button2 from the current PicName or by
    ''' tbBTNPic from a chosen file.
    ''' </summary>
    Dim FillPic As Bitmap
    ''' <summary>
    ''' Category name, compared ignoring case with the part of each myworld.dat line before the
    ''' comma, and written as that part when a picture is added.
    ''' </summary>
    Dim CurrOption As String
    ''' <summary>
    ''' File name with extension inside the Worldaround folder, set by FindPicFile. It keeps its
    ''' previous value when FindPicFile finds no match, and PopulateListBox sets it to Nothing for
    ''' an empty category.
    ''' </summary>
    Dim PicName As String
    ''' <summary>
    ''' Copy of PicName taken whenever a picture is loaded into MainPic, so Button3 can reload the
    ''' unstamped file later.
    ''' </summary>
    Dim OriginalPic As String



    ''' <summary>
    ''' Init must run first because it fills TempMSagent, which loadAgent uses. The blank bitmap
    ''' prepared below is only a starting state, and the checked radio button at the end loads the
    ''' real picture.
    ''' </summary>
    Private Sub worldaround_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()

        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets know more about our world")

        ' Blocks the UI thread for five seconds before the form finishes loading; the same Sleep
        ' pattern follows most agent calls in this class.
        System.Threading.Thread.Sleep(5000)

        'Set our bitmap to the Panel's size
        MyImage = New Bitmap(416, 368)

        'Assigh the graphics object to the panel graphics
        g = MainPic.CreateGraphics()


        'Assigh the mainpicture to our Bitmap
        MainPic.Image = MyImage

        'Set the graphics object to the bitmap
        ImageGraphics = Graphics.FromImage(MyImage)

        'Clear the picture
        g.Clear(Color.White)

        'Clear the bitmap
        ImageGraphics.Clear(Color.White)


        SelectDrawing = DrawShapes.Image

        MyBrush = New SolidBrush(Myfillcolor)
        MyPen = New Pen(MyBrush, MyDrawingWidth)


        ' Starts with an empty view and drawing disabled. PopulateListBox enables Button1, MainPic
        ' and Button3 once a category has a picture, and a spoken list selection enables Button2.
        MainPic.Image = Nothing
        Button1.Text = Nothing
        PictureBox1.Image = Nothing
        CurrOption = "Birds"
        FileIdx = 0
        Button1.Enabled = False
        MainPic.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False

        ' Assigning Checked raises rbOption3_CheckedChanged when the value changes, and that
        ' handler fills the list and loads the first picture of its category.
        rbOption3.Checked = True

    End Sub

    ''' <summary>
    ''' These colour handlers only store a colour; MyPen and MyBrush are built once in
    ''' worldaround_Load from Myfillcolor.
    ''' </summary>
    Private Sub cpBTNred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Red

    End Sub
    Private Sub cpBTNlime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Lime
    End Sub
    Private Sub cpBTNblue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Blue
    End Sub
    Private Sub cpBTNBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Blue
    End Sub
    Private Sub bpBTNBrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Brown
    End Sub
    Private Sub cpBTNyollow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Yellow
    End Sub
    Private Sub cpBTNspg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Magenta
    End Sub
    Private Sub cpBTNpurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Purple
    End Sub
    Private Sub cpBTNoranger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyForeColor = Color.Orange
    End Sub
    ''' <summary>
    ''' Cancel leaves MyForeColor unchanged. ColorDialog1 is shared with cbBTNothers_Click, so it
    ''' opens on whichever colour was last picked in either.
    ''' </summary>
    Private Sub cpBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            MyForeColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub cbBTNred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Red
    End Sub
    Private Sub cbBTNlime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Lime
    End Sub
    Private Sub cbBTNblue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Blue
    End Sub
    Private Sub cbBTNblack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Black
    End Sub
    Private Sub cbBTNbrown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Brown
    End Sub
    Private Sub cbBTNyellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Yellow
    End Sub
    Private Sub cbBTNspg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Magenta
    End Sub
    Private Sub cbBTNpurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Purple
    End Sub
    Private Sub cbBTNorange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Myfillcolor = Color.Orange
    End Sub
    Private Sub cbBTNothers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Myfillcolor = ColorDialog1.Color
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectDrawing = DrawShapes.FillFigures
        CtlAgent.speakAgent("Selected Spray to draw")
        System.Threading.Thread.Sleep(3000)
    End Sub


    ''' <summary>
    ''' Each tool handler only records the mode in SelectDrawing and passes an announcement to the
    ''' agent, then blocks for three seconds.
    ''' </summary>
    Private Sub tbBTNRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        SelectDrawing = DrawShapes.Rectangle
        CtlAgent.speakAgent("Selected rectangle to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub
    Private Sub tbBTNFreehand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SelectDrawing = DrawShapes.Freehand

        CtlAgent.speakAgent("Selected pencil to draw")
        System.Threading.Thread.Sleep(3000)


    End Sub
    Private Sub tbBTNLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SelectDrawing = DrawShapes.Line

        CtlAgent.speakAgent("Selected lines to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub
    Private Sub tbBTNCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        SelectDrawing = DrawShapes.Circle
        CtlAgent.speakAgent("Selected circle to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub


    ''' <summary>
    ''' The old agent is unloaded by its stored name before TempMSagent changes. In VB a string
    ''' equals Nothing when it is null or empty, so either result from the dialog keeps the current
    ''' agent.
    ''' </summary>
    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim ctl As New MSagents

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then

            If ctl.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = ctl.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Runs once the form has closed: the agent says goodbye and is unloaded by its stored name.
    ''' </summary>
    Private Sub Worldaround_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)

        CtlAgent.UnloadAgent(TempMSagent)
        ' A cursor made from a file in Init or a cursor menu is disposed, while the shared
        ' Cursors.Default object is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Adds a picture to the current category. It checks that the chosen file loads as a bitmap,
    ''' copies it into Worldaround under the new name and appends a "category,name" line to
    ''' myworld.dat, so that PopulateListBox and FindPicFile find it under CurrOption.
    ''' </summary>
    Private Sub mAddPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddPic.Click
        Dim NewFileName As String
        Dim NewPicName As String
        Dim TempFile As String


        Dim ctl As New AddPictures

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then


            NewFileName = ctl.NewFileName

            NewPicName = ctl.NewPicName

            ' A file that Bitmap.FromFile cannot read ends the add with a message before anything
            ' is copied or recorded.
            Try
                Dim TempPic As Bitmap = Bitmap.FromFile(NewFileName)
            Catch excObj As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")
                Exit Sub
            End Try

            Try
                TempFile = Application.StartupPath + "\Worldaround\" + NewPicName
                ' File.Copy without overwrite throws when the target exists, so a name already in
                ' the folder ends in the catch below and no line is appended.
                System.IO.File.Copy(NewFileName, TempFile)
                ' File.OpenWrite opens without truncating and starts at position 0. The Seek to
                ' End is what turns the write into an append; without it the new line would
                ' overwrite the start of the file.
                Dim strw As New System.IO.StreamWriter(System.IO.File.OpenWrite(Application.StartupPath + "\Worldaround\myworld.dat"))
                strw.BaseStream.Seek(0, System.IO.SeekOrigin.End)
                ' With CurrOption "Birds" and NewPicName "parrot.jpg" this writes the line
                ' "Birds,parrot.jpg".
                strw.WriteLine(CurrOption & "," & NewPicName)
                strw.Flush()
                strw.Close()
            Catch excObj As Exception
                MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
                Exit Sub
            End Try

            ' The last four characters are dropped, which removes a dot and a three-letter
            ' extension: "parrot.jpg" is listed as "parrot". FileIdx is left as it was.
            ListBox1.Items.Add(NewPicName.Substring(0, NewPicName.Length - 4))
            FileNumbers = ListBox1.Items.Count
        Else

            ' Cancelling the dialog while the current category has no pictures closes the form
            ' after the agent's goodbye.
            If FileNumbers = 0 Then
                CtlAgent.speakAgent("Bye Bye Copy the pictures and come back soon")
                System.Threading.Thread.Sleep(2000)

                CtlAgent.UnloadAgent(TempMSagent)
                Me.Close()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Advances FileIdx with wrap-around. With 3 items, index 2 becomes 3, which is past
    ''' FileNumbers - 1 = 2, so it resets to 0.
    ''' </summary>
    Private Sub NxtBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NxtBTN.Click
        Dim SelectedItem As String
        Dim Pos As Integer

        If FileNumbers > 0 Then
            FileIdx = FileIdx + 1

            If FileIdx > FileNumbers - 1 Then
                FileIdx = 0
            End If

            ' Items holds Objects; VB converts the entry to String implicitly here.
            SelectedItem = ListBox1.Items.Item(FileIdx)

            ' FindPicFile returns nothing and sets PicName instead; the lines below read that
            ' field.
            FindPicFile(CurrOption, SelectedItem)

            ' Snapshot for Button3, taken before any stamping on the new picture.
            OriginalPic = PicName

            'Dispose the original graphics
            g.Dispose()

            'Create new graphics object
            g = MainPic.CreateGraphics()

            'Load the current file from list box
            ' Forward slashes: libgdiplus, which loads the pictures, takes no backslash paths.
            TempImage = New Bitmap(Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName))

            'Copy the file to our bitmap that's 416 x 368
            MyImage = New Bitmap(TempImage, 416, 368)

            'Assign graphics to the main picture
            MainPic.Image = MyImage

            'Set the graphics object to the bitmap
            ImageGraphics = Graphics.FromImage(MyImage)

            'Notify the user with the name of the selected item
            Pos = PicName.IndexOf(".")
            ' Pos is the first dot of PicName, so "parrot.jpg" shows "parrot" on Button1, which
            ' Button1_Click_1 and MainPic_Click then speak.
            Button1.Text = PicName.Substring(0, Pos)

            ' This raises SelectedIndexChanged only when the index actually changes. With
            ' SpeakFlag set, that speaks the shown item and loads its thumbnail.
            ListBox1.SelectedIndex = FileIdx

        End If
    End Sub

    ''' <summary>
    ''' Mirror of NxtBTN: with 3 items, index 0 steps to -1 and wraps to FileNumbers - 1 = 2.
    ''' </summary>
    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        Dim SelectedItem As String
        Dim Pos As Integer

        If FileNumbers > 0 Then
            FileIdx = FileIdx - 1

            If FileIdx < 0 Then
                FileIdx = FileNumbers - 1
            End If

            SelectedItem = ListBox1.Items.Item(FileIdx)

            FindPicFile(CurrOption, SelectedItem)

            OriginalPic = PicName

            'Dispose the original graphics
            g.Dispose()

            'Create new graphics object
            g = MainPic.CreateGraphics()

            'Load the current file from list box
            TempImage = New Bitmap(Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName))

            'Copy the file to our bitmap that's 416 x 368
            MyImage = New Bitmap(TempImage, 416, 368)

            'Assign graphics to the main picture
            MainPic.Image = MyImage

            'Set the graphics object to the bitmap
            ImageGraphics = Graphics.FromImage(MyImage)

            'Notify the user with the name of the selected item
            Pos = PicName.IndexOf(".")
            Button1.Text = PicName.Substring(0, Pos)

            ' Keeps the list selection on the shown picture, with the same SpeakFlag behaviour as
            ' in NxtBTN.
            ListBox1.SelectedIndex = FileIdx

        End If

    End Sub

    ''' <summary>
    ''' Shows the first item of the current list, resetting FileIdx to 0. The category handlers call
    ''' it right after PopulateListBox has selected index 0. For an empty list it leaves the cleared
    ''' view from PopulateListBox as it is.
    ''' </summary>
    Private Sub GetNextPic()
        Dim SelectedItem As String
        Dim Pos As Integer

        FileIdx = 0

        If FileNumbers > 0 Then

            SelectedItem = ListBox1.Items.Item(FileIdx)

            FindPicFile(CurrOption, SelectedItem)

            OriginalPic = PicName

            'Dispose the original graphics
            g.Dispose()

            'Create new graphics object
            g = MainPic.CreateGraphics()

            'Load the current file from list box
            TempImage = New Bitmap(Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName))

            'Copy the file to our bitmap that's 416 x 368
            MyImage = New Bitmap(TempImage, 416, 368)

            'Assign graphics to the main picture
            MainPic.Image = MyImage

            'Set the graphics object to the bitmap
            ImageGraphics = Graphics.FromImage(MyImage)

            'Notify the user with the name of the selected item
            Pos = PicName.IndexOf(".")
            Button1.Text = PicName.Substring(0, Pos)

        End If

    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, FillPic keeps any picture loaded earlier, so the spoken "No
    ''' image" branch runs only when no picture has ever been loaded.
    ''' </summary>
    Private Sub tbBTNPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            FillPic = Bitmap.FromFile(OpenFileDialog1.FileName)
        End If
        If FillPic Is Nothing Then
            CtlAgent.speakAgent("No image selected to draw")
            System.Threading.Thread.Sleep(3000)

            Exit Sub
        End If


        SelectDrawing = DrawShapes.Image
        CtlAgent.speakAgent("Selected image to draw")
        System.Threading.Thread.Sleep(3000)

    End Sub

    ''' <summary>
    ''' Saves MyImage, including anything stamped on it, as a bitmap. Whatever extension the user
    ''' typed is replaced by .bmp to match the format: "map.png" becomes "map.bmp", and a name
    ''' without a dot just gets ".bmp" appended.
    ''' </summary>
    Private Sub mSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSave.Click
        Dim ImageFormat As Imaging.ImageFormat = Imaging.ImageFormat.Bmp
        Dim fileName As String
        Dim i As Integer

        ' A forward slash: the chosen name goes to libgdiplus, which takes no backslash paths.
        SaveFileDialog1.InitialDirectory = Application.StartupPath + "/Worldaround"


        If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            fileName = SaveFileDialog1.FileName
            i = fileName.LastIndexOf(".")
            If i > 0 Then
                fileName = fileName.Substring(0, i)
            End If
            fileName = fileName + ".bmp"
            MyImage.Save(fileName, ImageFormat)
        End If


    End Sub

    ''' <summary>
    ''' Every category handler follows this order: set CurrOption before PopulateListBox, because
    ''' PopulateListBox filters by its argument but resolves the first file through CurrOption.
    ''' </summary>
    Private Sub rbOption1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption1.CheckedChanged


        SpeakFlag = False

        CurrOption = "Vegetables"
        PopulateListBox(CurrOption)

        GetNextPic()
        SpeakFlag = True


    End Sub
    Private Sub rbOption2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption2.CheckedChanged

        SpeakFlag = False

        CurrOption = "Animals"
        PopulateListBox(CurrOption)

        GetNextPic()
        SpeakFlag = True


    End Sub
    Private Sub rbOption3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption3.CheckedChanged

        SpeakFlag = False

        CurrOption = "Birds"
        PopulateListBox(CurrOption)

        GetNextPic()
        SpeakFlag = True

    End Sub
    Private Sub rbOption4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption4.CheckedChanged

        SpeakFlag = False

        CurrOption = "Fruits"
        PopulateListBox(CurrOption)

        GetNextPic()
        SpeakFlag = True


    End Sub

    Private Sub rbOption5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOption5.CheckedChanged

        SpeakFlag = False

        ' Lower-case names work because PopulateListBox and FindPicFile compare categories
        ' ignoring case.
        CurrOption = "nature"
        PopulateListBox(CurrOption)

        GetNextPic()
        SpeakFlag = True

    End Sub



    ''' <summary>
    ''' Acts only when SpeakFlag is set. It speaks the clicked item, resolves its file, shows it in
    ''' PictureBox1 and enables Button2 so that picture can be stamped. MainPic and FileIdx are left
    ''' unchanged.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim SelectedItem As String

        If SpeakFlag Then


            SelectedItem = ListBox1.Items.Item(ListBox1.SelectedIndex)

            CtlAgent.speakAgent(SelectedItem)
            System.Threading.Thread.Sleep(1000)

            FindPicFile(CurrOption, SelectedItem)
            Button2.Enabled = True

            PictureBox1.Image = Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName)

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 from myworld.dat. Each line is split at its first comma into category and
    ''' file name, and a line whose category matches TempStr ignoring case adds the file name up to
    ''' its first dot. For example, "Birds,parrot.jpg" adds "parrot" for TempStr "birds".
    ''' OpenOrCreate creates an empty data file on first use, which gives an empty list.
    ''' </summary>
    Private Sub PopulateListBox(ByVal TempStr As String)

        Dim TempFilename As String
        Dim Pos As Integer
        Dim TempPic As String

        Dim stream As New System.IO.FileStream(Application.StartupPath + "\Worldaround\myworld.dat", IO.FileMode.OpenOrCreate)
        Dim str As New System.IO.StreamReader(stream)

        Button2.Enabled = False

        ListBox1.Items.Clear()

        FileNumbers = 0

        str.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
        While (str.Peek() <> -1)
            Dim TempStrVal = str.ReadLine()

            ' Each line needs a comma, and each matching file name needs a dot; otherwise Pos is
            ' -1 and Substring(0, -1) throws.
            Pos = TempStrVal.IndexOf(",")

            TempFilename = TempStrVal.Substring(0, Pos)

            ' Everything after the first comma is the file name, so a file name may itself contain
            ' commas.
            TempPic = TempStrVal.Substring(Pos + 1)

            If TempFilename.ToUpper = TempStr.ToUpper Then
                Pos = TempPic.IndexOf(".")
                ListBox1.Items.Add(TempPic.Substring(0, Pos))
            End If


        End While

        stream.Close()
        str.Close()

        ' FileNumbers is set here and on an added picture, from the number of list items, so it
        ' always matches ListBox1.
        If ListBox1.Items.Count > 0 Then
            ' This selection raises SelectedIndexChanged, but the category handlers have SpeakFlag
            ' False at this point, so nothing is spoken and the thumbnail is loaded directly
            ' below.
            ListBox1.SelectedIndex = 0
            FileNumbers = ListBox1.Items.Count

            TempStr = ListBox1.Items.Item(0)
            FindPicFile(CurrOption, TempStr)

            PictureBox1.Image = Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName)
            Button1.Enabled = True
            MainPic.Enabled = True
            Button3.Enabled = True

        Else
            ' Empty category: the view is cleared and drawing is disabled, and PicName set to
            ' Nothing makes Button2 return at once.
            MainPic.Image = Nothing
            Button1.Text = Nothing
            PictureBox1.Image = Nothing
            Button1.Enabled = False
            MainPic.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            PicName = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Scans every line of myworld.dat and sets PicName to the file name whose category matches
    ''' Tempoption and whose part before the first dot matches TempPic, both ignoring case. It does
    ''' not stop at a match, so with duplicates the last line wins; with no match PicName keeps its
    ''' previous value.
    ''' </summary>
    Private Sub FindPicFile(ByVal Tempoption As String, ByVal TempPic As String)

        Dim TempFilename As String
        Dim Pos As Integer
        Dim TempP As String

        Dim stream As New System.IO.FileStream(Application.StartupPath + "\Worldaround\myworld.dat", IO.FileMode.OpenOrCreate)
        Dim str As New System.IO.StreamReader(stream)

        str.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)
        While (str.Peek() <> -1)
            Dim TempStrVal = str.ReadLine()

            Pos = TempStrVal.IndexOf(",")

            TempFilename = TempStrVal.Substring(0, Pos)

            TempP = TempStrVal.Substring(Pos + 1)

            If TempFilename.ToUpper = Tempoption.ToUpper Then
                Pos = TempP.IndexOf(".")
                If TempP.Substring(0, Pos).ToUpper = TempPic.ToUpper Then
                    PicName = TempP
                End If

            End If


        End While

        stream.Close()
        str.Close()


    End Sub

    ''' <summary>
    ''' Prepares stamping: it speaks the picture name, arms the mouse handlers through DownFlag and
    ''' loads the current PicName into FillPic.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim TempStr As String
        Dim Pos As Integer

        If PicName = Nothing Then
            Exit Sub
        End If

        TempStr = PicName

        ' PicName is a bare file name, so LastIndexOf gives -1 and the next Substring keeps the
        ' whole name; the one after drops four characters, turning "parrot.jpg" into "parrot".
        Pos = TempStr.LastIndexOf("\")


        TempStr = TempStr.Substring(Pos + 1)
        TempStr = TempStr.Substring(0, PicName.Length - 4)

        CtlAgent.speakAgent(TempStr + " can be drawn on the main picture")

        CtlAgent.speakAgent("Place the mouse over main picture and drag to draw")


        ' Nothing in this class clears DownFlag, so once it is set every later drag stamps FillPic
        ' and MainPic_Click stops speaking.
        DownFlag = True

        FillPic = Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + PicName)

    End Sub

    ''' <summary>
    ''' Once Draw has loaded FillPic (DownFlag set), a drag stamps it into the dragged rectangle:
    ''' shown on the screen while dragging, drawn into MyImage on release.
    ''' </summary>
    Private Sub MainPic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DownFlag Then Exit Sub
        ' DrawFlag marks a drag that began on MainPic while armed; MouseMove and MouseUp ignore
        ' mouse events without it.
        DrawFlag = True
        MyOriginPoint = e.Location
        MyCurrentPoint = e.Location
    End Sub

    Private Sub MainPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        MyCurrentPoint = e.Location
        ' Refresh repaints MainPic from MyImage and erases the previous preview. The preview is
        ' then drawn only on screen, so MyImage is untouched until the button is released.
        MainPic.Refresh()
        g.DrawImage(FillPic, MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint))
    End Sub

    Private Sub MainPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Not DrawFlag Then Exit Sub
        DrawFlag = False
        MyCurrentPoint = e.Location
        ' MainPic stretches MyImage over its client area, so the rectangle is scaled to the picture.
        Dim r As Rectangle = MyImageFilters.DragRect(MyOriginPoint, MyCurrentPoint)
        ' VB "/" divides as Double, so nothing is truncated. If the client area were 520 wide, sx
        ' = 416 / 520 = 0.8, and a release at x = 100 would land at x = 80 in MyImage.
        Dim sx As Double = MyImage.Width / MainPic.ClientSize.Width, sy As Double = MyImage.Height / MainPic.ClientSize.Height
        ImageGraphics.DrawImage(FillPic, New Rectangle(CInt(r.X * sx), CInt(r.Y * sy), CInt(r.Width * sx), CInt(r.Height * sy)))
        ' Shows MyImage with the picture now stamped into it.
        MainPic.Refresh()
    End Sub

    ''' <summary>
    ''' Discards stamped pictures by reloading OriginalPic from disk into a new 416 by 368 MyImage
    ''' with fresh ImageGraphics. Button1.Text and FileIdx stay as they were. It does nothing before
    ''' any picture has been shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If OriginalPic = Nothing Then
            Exit Sub
        End If


        g.Dispose()

        g = MainPic.CreateGraphics()

        TempImage = New Bitmap(Bitmap.FromFile(Application.StartupPath + "/Worldaround/" + OriginalPic))

        MyImage = New Bitmap(TempImage, 416, 368)

        MainPic.Image = MyImage

        ImageGraphics = Graphics.FromImage(MyImage)

    End Sub

    ''' <summary>
    ''' A press and release on MainPic also raises Click, so while drawing is armed the name is not
    ''' spoken after each stamp.
    ''' </summary>
    Private Sub MainPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPic.Click
        If DownFlag = True Then
            Exit Sub
        End If


        If Button1.Text = Nothing Then
            Exit Sub
        End If

        CtlAgent.speakAgent(Button1.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' The coordinates from the dialog go to the agent helper unchanged.
    ''' </summary>
    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim TempLocX, TempLocY As Integer

        Dim ctl As New MoveAgent

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then


            TempLocX = ctl.TempLocX
            TempLocY = ctl.TempLocY

            CtlAgent.MoveAgent(TempLocX, TempLocY)

        End If

    End Sub

    ''' <summary>
    ''' The cursor file comes from the MyCursors folder. Init reads the startup cursor from
    ''' CursorCookie.dat, which this handler does not write, so the choice lasts for this session.
    ''' </summary>
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim ctl As New MyCursors

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then

            TempCursor = ctl.NewCursor

            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If

        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' mPlay.Text also serves as the playback state: with "On" the click picks a file and plays it,
    ''' otherwise it stops and closes the device. ToolStripButton3 reads and sets the same text.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim TempFileName As String
        Dim ctl As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then

            If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then


                TempFileName = ctl.NewFileName

                If TempFileName <> Nothing Then

                    ' FileName must be set before the "Open" command, and "Open" must come before
                    ' "Play".
                    AxMMControl1.FileName = TempFileName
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
    ''' When the control reports notify code 1, the menu text is reset and the device is closed, so
    ''' the next click offers playback again.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done

        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub
    ''' <summary>
    ''' Reads the saved agent name and cursor file name from the first lines of two files in System
    ''' Files, creating either file empty if it is absent. An empty agent file makes ReadLine return
    ''' Nothing, so "Merlin" is used. An empty cursor file leaves TempCur as Nothing, the Cursor
    ''' constructor fails on the bare folder path, and the catch falls back to Cursors.Default.
    ''' </summary>
    Private Sub Init()

        Dim stream As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", IO.FileMode.OpenOrCreate)
        Dim str As New System.IO.StreamReader(stream)
        Dim TempS As String
        Dim CurStream As New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", IO.FileMode.OpenOrCreate)
        Dim ios As New System.IO.StreamReader(CurStream)
        Dim TempCur As String

        Try
            str.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempS = str.ReadLine()
            stream.Close()
            str.Close()
            TempMSagent = TempS

            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If

        Catch exp As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            ios.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            TempCur = ios.ReadLine()
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCur)
            CurStream.Close()
            ios.Close()

        Catch exp As Exception
            CurStream.Close()
            Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' The literal passed here equals CurrOption, so the filter and FindPicFile use the same
    ''' category.
    ''' </summary>
    Private Sub rboption6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboption6.CheckedChanged

        SpeakFlag = False

        CurrOption = "partsofbody"
        PopulateListBox("partsofbody")

        GetNextPic()
        SpeakFlag = True

    End Sub

    Private Sub rboption7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboption7.CheckedChanged

        SpeakFlag = False

        CurrOption = "flags"
        PopulateListBox("flags")

        GetNextPic()
        SpeakFlag = True

    End Sub

    Private Sub rboption8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboption8.CheckedChanged

        SpeakFlag = False

        CurrOption = "flowers"
        PopulateListBox("flowers")

        GetNextPic()
        SpeakFlag = True

    End Sub

    Private Sub rbothers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbothers.CheckedChanged

        SpeakFlag = False

        CurrOption = "general"
        PopulateListBox("general")

        GetNextPic()
        SpeakFlag = True

    End Sub

    Private Sub rboption9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboption9.CheckedChanged

        SpeakFlag = False

        CurrOption = "universe"
        PopulateListBox("universe")

        GetNextPic()
        SpeakFlag = True

    End Sub

    Private Sub rboption10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboption10.CheckedChanged

        SpeakFlag = False

        CurrOption = "transport"
        PopulateListBox("transport")

        GetNextPic()
        SpeakFlag = True

    End Sub

    ''' <summary>
    ''' Opens the compiled help file from the application folder.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Button1 shows the name of the picture in MainPic; clicking it speaks that name. Button1 is
    ''' disabled while the category is empty.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = Nothing Then
            Exit Sub
        End If

        CtlAgent.speakAgent(Button1.Text)
        System.Threading.Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Same logic as mPlay_Click, and it shares mPlay.Text as state, so the toolbar and the menu
    ''' stay in step.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim TempFileName As String
        Dim ctl As New GetSoundFiles

        If mPlay.Text = "Play Music - On" Then

            If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then


                TempFileName = ctl.NewFileName

                If TempFileName <> Nothing Then

                    AxMMControl1.FileName = TempFileName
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
    ''' Same as mCursor_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim ctl As New MyCursors

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then

            TempCursor = ctl.NewCursor

            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If

        End If

        System.Threading.Thread.Sleep(2000)

    End Sub


    ''' <summary>
    ''' Same as mSpeechChar_Click, with an extra spoken "Thank you" after the new agent loads.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim ctl As New MSagents

        If ctl.ShowDialog <> Windows.Forms.DialogResult.Cancel Then

            If ctl.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = ctl.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If

        System.Threading.Thread.Sleep(2000)

    End Sub

    ''' <summary>
    ''' Same help file as the menu entry.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

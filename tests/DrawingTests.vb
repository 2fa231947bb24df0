Imports System.Reflection

''' <summary>
''' Colours and drawing: each form opens as its menu item opens it, and the mouse reaches it
''' through its picture box's own mouse events.
''' </summary>
Public Class DrawingTests
    ''' <summary>
    ''' Colours are compared as ARGB integers, because Color equality also compares names and
    ''' Color.Red would not equal the same colour read from a bitmap.
    ''' </summary>
    Private Shared ReadOnly Red As Integer = Color.Red.ToArgb()
    Private Shared ReadOnly Blue As Integer = Color.Blue.ToArgb()
    Private Shared ReadOnly White As Integer = Color.White.ToArgb()


    ''' <summary>
    ''' Calls Control's protected OnMouseDown, OnMouseMove or OnMouseUp with the left button at (x,
    ''' y), so the form's handlers run as for a real mouse. DoEvents then lets posted work finish
    ''' before pixels are read.
    ''' </summary>
    Private Shared Sub Mouse(ByVal pic As Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>Presses at (x1, y1), moves in steps to (x2, y2) and releases there.</summary>
    Private Shared Sub Drag(ByVal pic As Control, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        ' Four moves at quarter steps using integer division: from (20, 40) to (220, 40) the moves
        ' land on x = 70, 120, 170 and 220.
        Mouse(pic, "OnMouseDown", x1, y1)
        For i = 1 To 4
            Mouse(pic, "OnMouseMove", x1 + (x2 - x1) * i \ 4, y1 + (y2 - y1) * i \ 4)
        Next
        Mouse(pic, "OnMouseUp", x2, y2)
    End Sub

    Private Shared Function Pixel(ByVal form As Form, ByVal x As Integer, ByVal y As Integer) As Integer
        ' Pixels are read from the bitmap kept in the form's MyImage field, not from the screen.
        Return CType(Ui.Field(form, "MyImage"), Bitmap).GetPixel(x, y).ToArgb()
    End Function

    ''' <summary>
    ''' Runs the Save handler, types the name into the save dialog it opens and presses Save; returns
    ''' the pixel at (x, y) of the file written in the PaintBox folder, and deletes the file.
    ''' </summary>
    Private Shared Function SavedPixel(ByVal form As Form, ByVal dialog As FileDialog, ByVal handler As String, ByVal x As Integer, ByVal y As Integer) As Integer
        ' The save handler does not return until its modal dialog closes. This timer answers the
        ' dialog from inside that wait, polling every 200 ms.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    ' CommonDialog's non-public form field holds the dialog
                                    ' window. Until it exists and is visible, the tick returns and
                                    ' tries again.
                                    Dim shown As Form = GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                                    If shown Is Nothing OrElse Not shown.Visible Then Return
                                    ' Stopped first so the dialog is answered only once.
                                    answer.Stop()
                                    ' The name is typed with a .png extension, yet the file looked
                                    ' for afterwards ends in .bmp.
                                    CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), ComboBox).Text = "drawing6.png"
                                    ' Invokes the dialog's non-public Save button handler with the
                                    ' dialog as sender.
                                    GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, New Object() {dialog, EventArgs.Empty})
                                End Sub
        answer.Start()
        Ui.Raise(form, handler)
        ' Also stops the timer when the dialog never appeared.
        answer.Stop()
        Dim saved = Path.Combine(Ui.StartupPath, "PaintBox", "drawing6.bmp")
        Assert.True(File.Exists(saved), "the dialog starts in PaintBox and the picture is written as .bmp")
        ' The bitmap is disposed before File.Delete so the file is not held open. The value is
        ' assigned to the function's name.
        Using b As New Bitmap(saved)
            SavedPixel = b.GetPixel(x, y).ToArgb()
        End Using
        File.Delete(saved)
    End Function

    <Fact>
    Public Sub ColorPaperDrawsFreehandLineRectangleAndCircleAndSavesThem()
        Dim f = Ui.Open(Of Evtelor.ColorPaper)()
        ' A red pencil of width 6 along y = 40: pixels 2 above and 2 below the line are red, while
        ' 6 below is still white.
        Ui.Raise(f, "cpBTNred_Click")
        f.NumericUpDown1.Value = 6
        Drag(f.MainPic, 20, 40, 220, 40)
        Assert.Equal(Red, Pixel(f, 120, 38))
        Assert.Equal(Red, Pixel(f, 120, 42))
        Assert.Equal(White, Pixel(f, 120, 46))

        ' With the line tool, nothing is drawn while moving and the line appears on release. (120,
        ' 150) is the midpoint of (20, 100) to (220, 200).
        Ui.Raise(f, "tbBTNLine_Click")
        Mouse(f.MainPic, "OnMouseDown", 20, 100)
        Mouse(f.MainPic, "OnMouseMove", 220, 200)
        Assert.Equal(White, Pixel(f, 120, 150))
        Mouse(f.MainPic, "OnMouseUp", 220, 200)
        Assert.Equal(Red, Pixel(f, 120, 150))

        ' Shapes are filled with the Color Box colour and outlined with the pencil.
        Ui.Raise(f, "cbBTNblue_Click")
        Ui.Raise(f, "tbBTNRectangle_Click")
        ' Dragged up and left from (300, 300) to (200, 250), the rectangle covers x 200 to 300 and
        ' y 250 to 300. (250, 275) is inside, x = 200 lies on the outline and x = 310 is outside.
        Mouse(f.MainPic, "OnMouseDown", 300, 300)
        Mouse(f.MainPic, "OnMouseMove", 200, 250)
        Assert.Equal(White, Pixel(f, 250, 275))
        Mouse(f.MainPic, "OnMouseUp", 200, 250)
        Assert.Equal(Blue, Pixel(f, 250, 275))
        Assert.Equal(Red, Pixel(f, 200, 275))
        Assert.Equal(White, Pixel(f, 310, 275))

        Ui.Raise(f, "tbBTNCircle_Click")
        ' The circle's bounding box runs from (20, 300) to (120, 400). Its centre (70, 350) is
        ' filled, its top (70, 300) lies on the outline, and the corner point (24, 304) falls
        ' outside the ellipse.
        Drag(f.MainPic, 20, 300, 120, 400)
        Assert.Equal(Blue, Pixel(f, 70, 350))
        Assert.Equal(Red, Pixel(f, 70, 300))
        Assert.Equal(White, Pixel(f, 24, 304))

        ' The saved file keeps the rectangle's fill at its centre.
        Assert.Equal(Blue, SavedPixel(f, f.SaveFileDialog1, "mSave_Click", 250, 275))
        f.Close()
    End Sub

    <Fact>
    Public Sub PaintBookFillsTheAreaItHitsAndSpraysOnTheOutline()
        ' Load runs the picture through MyImageFilters (Grayscale, EdgeDifference).
        Dim f = Ui.Open(Of Evtelor.PaintBook)()
        ' A red vertical line at x = 270 is dragged past both edges, from y = -10 to 540. It
        ' bounds the fill started at (100, 100): the left side turns blue, the line stays red and
        ' the right side stays white.
        Ui.Raise(f, "ToolStripButton8_Click")
        Ui.Raise(f, "ButtonRed_Click")
        Drag(f.Mainpic, 270, -10, 270, 540)
        Ui.Raise(f, "ToolStripButton9_Click")
        Ui.Raise(f, "cbBTNblue_Click")
        Mouse(f.Mainpic, "OnMouseDown", 100, 100)
        Mouse(f.Mainpic, "OnMouseUp", 100, 100)
        Assert.Equal(Blue, Pixel(f, 100, 100))
        Assert.Equal(Blue, Pixel(f, 260, 500))
        Assert.Equal(Red, Pixel(f, 270, 300))
        Assert.Equal(White, Pixel(f, 400, 100))

        ' A short spray stroke around (400, 300). Between 1 and 200 blue pixels in the 71 by 61
        ' area around it shows dots were laid without flooding the area, and (400, 100) stays
        ' white.
        Ui.Raise(f, "ToolStripButton13_Click")
        Drag(f.Mainpic, 400, 300, 410, 300)
        Dim sprayed = 0
        For x = 370 To 440
            For y = 270 To 330
                If Pixel(f, x, y) = Blue Then sprayed += 1
            Next
        Next
        Assert.InRange(sprayed, 1, 200)
        Assert.Equal(White, Pixel(f, 400, 100))

        ' The saved file keeps the blue fill at (100, 100).
        Assert.Equal(Blue, SavedPixel(f, f.SaveFileDialog1, "ToolStripButton11_Click", 100, 100))
        f.Close()
    End Sub

    <Fact>
    Public Sub ColorBookFillsTheAreaItHitsAndReachesEveryPicture()
        Dim f = Ui.Open(Of Evtelor.ColorBook)()
        ' One list entry is expected for each file in the ColorBook folder.
        Dim pictures = Directory.GetFiles(Path.Combine(Ui.StartupPath, "ColorBook")).Length
        Assert.Equal(pictures, f.ToolStripComboBox2.Items.Count)
        ' A click on the list before a number is chosen shows the first picture.
        Ui.Raise(f, "ToolStripComboBox2_Click")
        Assert.Equal("1", f.BTNPicNo.Text)
        ' This button must jump to the last picture number.
        Ui.Raise(f, "ToolStripButton7_Click")
        Assert.Equal(CStr(pictures), f.BTNPicNo.Text)
        Dim seen As New HashSet(Of String)
        ' Sixty presses must show every picture number at least once, whatever order they come in.
        For i = 1 To 60
            Ui.Raise(f, "ToolStripButton12_Click")
            seen.Add(f.BTNPicNo.Text)
        Next
        Assert.Equal(pictures, seen.Count)
        ' The item is set as the integer count, so the list must hold numbers and not strings for
        ' this selection to match.
        f.ToolStripComboBox2.SelectedItem = pictures
        Ui.Raise(f, "ToolStripComboBox2_Click")
        Assert.Equal(CStr(pictures), f.BTNPicNo.Text)

        Ui.Raise(f, "ToolStripButton8_Click")
        Ui.Raise(f, "ButtonRed_Click")
        ' A red horizontal line across y = 200, past both edges. The fill started below it at
        ' (300, 400) reaches (10, 500) but not (300, 100) above the line.
        Drag(f.Mainpic, -10, 200, 550, 200)
        Ui.Raise(f, "ToolStripButton9_Click")
        Ui.Raise(f, "cbBTNblue_Click")
        Mouse(f.Mainpic, "OnMouseDown", 300, 400)
        Mouse(f.Mainpic, "OnMouseUp", 300, 400)
        Assert.Equal(Blue, Pixel(f, 10, 500))
        Assert.Equal(Red, Pixel(f, 300, 200))
        Assert.Equal(White, Pixel(f, 300, 100))

        Assert.Equal(Blue, SavedPixel(f, f.SaveFileDialog1, "ToolStripButton11_Click", 10, 500))
        f.Close()
    End Sub

    <Fact>
    Public Sub WhiteboardDrawsInTheChosenColourAndWidth()
        Dim f = Ui.Open(Of Evtelor.whiteboard)()
        Ui.Raise(f, "Button4_Click")
        ' Width 9: pixels 4 above and below the line are red, and 8 below is white.
        f.ToolStripComboBox1.SelectedItem = "9"
        Drag(f.Mainpic, 100, 100, 300, 100)
        Assert.Equal(Red, Pixel(f, 200, 96))
        Assert.Equal(Red, Pixel(f, 200, 104))
        Assert.Equal(White, Pixel(f, 200, 108))
        ' A move after release draws nothing, so the point between (200, 100) and (200, 300) stays
        ' white.
        Mouse(f.Mainpic, "OnMouseMove", 200, 300)
        Assert.Equal(White, Pixel(f, 200, 200))
        f.Close()
    End Sub

    <Fact>
    Public Sub MyCanvasOpensACanvasDrawsOverItInTheChosenColourAndWidthAndSavesIt()
        Dim f = Ui.Open(Of Evtelor.MyCanvas)()
        ' A canvas kept earlier, blue at its foot, is opened onto the sheet.
        Dim kept = Path.Combine(Ui.StartupPath, "PaintBox", "kept.bmp")
        ' A white 540 by 532 sheet with a blue band from y = 400 to its foot, saved into PaintBox
        ' and then loaded through the open dialog.
        Using canvas As New Bitmap(540, 532), paper = Graphics.FromImage(canvas)
            paper.Clear(Color.White)
            paper.FillRectangle(Brushes.Blue, 0, 400, 540, 132)
            canvas.Save(kept, Imaging.ImageFormat.Bmp)
        End Using
        Ui.Picking(kept, Sub() Ui.Raise(f, "ToolStripButton6_Click"))
        File.Delete(kept)
        Assert.Equal(Blue, Pixel(f, 200, 450))
        Ui.Raise(f, "ButtonRed_Click")
        Ui.Raise(f, "ButtonKit7_Click")
        Drag(f.Mainpic, 100, 100, 300, 100)
        Assert.Equal(Red, Pixel(f, 200, 96))
        Assert.Equal(Red, Pixel(f, 200, 104))
        Assert.Equal(White, Pixel(f, 200, 108))
        ' Two saves check both the new red stroke and the loaded blue band in the written file.
        Assert.Equal(Red, SavedPixel(f, f.SaveFileDialog1, "ToolStripButton11_Click", 200, 100))
        Assert.Equal(Blue, SavedPixel(f, f.SaveFileDialog1, "ToolStripButton11_Click", 200, 450))
        f.Close()
    End Sub

    <Fact>
    Public Sub WorldAroundStepsItsListsAndStampsAPictureWhereDragged()
        Dim f = Ui.Open(Of Evtelor.WorldAround)()
        ' Two entries are listed. Next selects index 1 and shows its text on Button1, and choosing
        ' rboption6 still lists two.
        Assert.Equal(2, f.ListBox1.Items.Count)
        Ui.Raise(f, "NxtBTN_Click")
        Assert.Equal(1, f.ListBox1.SelectedIndex)
        Assert.Equal(CStr(f.ListBox1.Items(1)), f.Button1.Text)
        Ui.Raise(f, "PrvBTN_Click")
        Assert.Equal(0, f.ListBox1.SelectedIndex)
        f.rboption6.Checked = True
        Assert.Equal(2, f.ListBox1.Items.Count)

        ' Before Draw a drag changes nothing; after it, the picture is stamped where dragged. MainPic
        ' stretches the picture, so a point of MainPic is (sx, sy) times that point of the picture.
        Dim sx = f.MainPic.ClientSize.Width / 416, sy = f.MainPic.ClientSize.Height / 368
        Dim black = Color.Black.ToArgb()
        ' Clearing to black makes any stamped pixel show up as a change in brightness.
        CType(Ui.Field(f, "ImageGraphics"), Graphics).Clear(Color.Black)
        Drag(f.MainPic, CInt(100 * sx), CInt(100 * sy), CInt(200 * sx), CInt(150 * sy))
        Assert.Equal(black, Pixel(f, 150, 125))
        Ui.Raise(f, "Button2_Click")
        ' After Button2, the dragged region at (150, 125) becomes bright. Points 100 to the right
        ' and 75 below stay black, so the stamp stays near the drag.
        Drag(f.MainPic, CInt(200 * sx), CInt(150 * sy), CInt(100 * sx), CInt(100 * sy))
        Assert.True(Color.FromArgb(Pixel(f, 150, 125)).GetBrightness() > 0.9)
        Assert.Equal(black, Pixel(f, 250, 125))
        Assert.Equal(black, Pixel(f, 150, 200))

        ' A picture added to the category is reached by Next.
        Dim data = Path.Combine(Ui.StartupPath, "Worldaround", "myworld.dat")
        ' myworld.dat is restored and bee.jpg deleted afterwards, even if the assertions fail.
        Dim kept = File.ReadAllBytes(data)
        Try
            ' The AddPictures form is filled with ball.jpg, named bee and confirmed.
            Ui.Answer(Of Evtelor.AddPictures)(Sub() f.mAddPic.PerformClick(), Sub(d)
                                                                                 Ui.Picking(Path.Combine(Ui.StartupPath, "Pictures", "ball.jpg"), AddressOf d.ButtonPic.PerformClick)
                                                                                 d.TextBox2.Text = "bee"
                                                                                 d.ButtonOK.PerformClick()
                                                                             End Sub)
            ' From index 0, two Next steps go past the two original entries to the new one.
            Ui.Raise(f, "NxtBTN_Click")
            Ui.Raise(f, "NxtBTN_Click")
            Assert.Equal("bee", f.Button1.Text)
        Finally
            File.WriteAllBytes(data, kept)
            File.Delete(Path.Combine(Ui.StartupPath, "Worldaround", "bee.jpg"))
        End Try
        f.Close()
    End Sub

    <Fact>
    Public Sub PuzzlesSwapsDraggedCellsAndOriginalRestoresThem()
        Dim f = Ui.Open(Of Evtelor.Puzzles)()
        Dim colours = {Color.Red, Color.Lime, Color.Blue, Color.Yellow}
        ' A 40 by 40 picture of four 20-pixel quadrants: colour i goes to column i Mod 2 and row i
        ' \ 2, so red, lime, blue and yellow run left to right, top to bottom.
        Dim picture As New Bitmap(40, 40)
        Using g = Graphics.FromImage(picture)
            For i = 0 To 3
                g.FillRectangle(New SolidBrush(colours(i)), (i Mod 2) * 20, (i \ 2) * 20, 20, 20)
            Next
        End Using
        f.PicClip.Picture = picture
        ' Original lays the picture out in order, so cell i shows colour i.
        Ui.Raise(f, "OrgBTN_Click")
        ' 2 x 2 cells of 190 x 236 over the 380 x 472 picture.
        Dim cell = Function(i As Integer) CType(f.PicBox.Image, Bitmap).GetPixel(95 + (i Mod 2) * 190, 118 + (i \ 2) * 236).ToArgb()
        For i = 0 To 3
            Assert.Equal(colours(i).ToArgb(), cell(i))
        Next
        ' Dragging from the centre of cell 0 (95, 118) to the centre of cell 3 (285, 354) swaps
        ' those two cells and leaves cell 1 alone.
        Drag(f.PicBox, 95, 118, 285, 354)
        Assert.Equal(Color.Yellow.ToArgb(), cell(0))
        Assert.Equal(Color.Red.ToArgb(), cell(3))
        Assert.Equal(Color.Lime.ToArgb(), cell(1))
        Ui.Raise(f, "OrgBTN_Click")
        For i = 0 To 3
            Assert.Equal(colours(i).ToArgb(), cell(i))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ColorBitePaintsASquare()
        Dim f = Ui.Open(Of Evtelor.ColorBite)()
        ' The form's letters field holds the grid of square buttons. Button9 picks blue, and
        ' clicking square 45 must colour only that square.
        Dim squares As Button() = Ui.Field(f, "letters")
        Ui.Raise(f, "Button9_Click")
        squares(45).PerformClick()
        Assert.Equal(Color.Blue, squares(45).BackColor)
        Assert.NotEqual(Color.Blue, squares(46).BackColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub PhotoAlbumStepsAndAppliesEachEffect()
        Dim f = Ui.Open(Of Evtelor.photoalbum)()
        ' FileIdx wraps: Previous from 0 gives count - 1, and Next from there returns to 0.
        Dim count = Directory.GetFiles(Path.Combine(Ui.StartupPath, "Album")).Length
        Ui.Raise(f, "PrvBTN_Click")
        Assert.Equal(count - 1, Ui.Field(f, "FileIdx"))
        Ui.Raise(f, "NxtBTN_Click")
        Assert.Equal(0, Ui.Field(f, "FileIdx"))

        For Each effect In {"mEmboss_Click", "mContrast_Click", "mDiffuse_Click", "mGrayscale_Click", "mInvert_Click", "mBrightness_Click", "mJitter_Click", "mSphere_Click", "mMoire_Click", "mWater_Click"}
            ' A fresh gradient for each effect, with x * 4 and y * 4 reaching 236, so every
            ' channel fits in a byte.
            Dim photo As New Bitmap(60, 60, Imaging.PixelFormat.Format24bppRgb)
            For x = 0 To 59
                For y = 0 To 59
                    photo.SetPixel(x, y, Color.FromArgb(x * 4, y * 4, 120))
                Next
            Next
            f.MainPic.Image = photo
            Ui.Raise(f, effect)
            Dim changed = 0
            For x = 0 To 59
                For y = 0 To 59
                    ' The original bitmap object is checked, so each effect must change it in
                    ' place. More than 100 of its 3,600 pixels must differ.
                    If photo.GetPixel(x, y) <> Color.FromArgb(x * 4, y * 4, 120) Then changed += 1
                Next
            Next
            Assert.True(changed > 100, effect)
        Next
        ' Jitter shifts the rows of a photo taller than wide down to its foot.
        Dim tallPhoto As New Bitmap(20, 200, Imaging.PixelFormat.Format24bppRgb)
        For y = 0 To 199
            For x = 0 To 19
                ' The red channel equals the row index, so any pixel in rows 100 to 199 with R
                ' different from y shows a row was moved there.
                tallPhoto.SetPixel(x, y, Color.FromArgb(y, 0, 0))
            Next
        Next
        f.MainPic.Image = tallPhoto
        Ui.Raise(f, "mJitter_Click")
        Assert.True(Enumerable.Range(100, 100).Any(Function(y) Enumerable.Range(0, 20).Any(Function(x) tallPhoto.GetPixel(x, y).R <> y)))
        Ui.Raise(f, "mEdges_Click")
        ' Edges leaves a 472 by 448 image whatever the input size.
        Assert.Equal(New Size(472, 448), f.MainPic.Image.Size)

        ' Each rotation turns the photo shown afresh by Original.
        Dim photoFile = Path.Combine(Ui.StartupPath, "Album", "tall.bmp")
        ' A blank 380 by 472 bitmap becomes the first album entry through the fnames field.
        Using tall As New Bitmap(380, 472)
            tall.Save(photoFile, Imaging.ImageFormat.Bmp)
        End Using
        CType(Ui.Field(f, "fnames"), String())(0) = photoFile
        Dim sizes As New List(Of Size)
        For Each rotation In {"MenuItem2_Click", "MenuItem3_Click", "MenuItem8_Click"}
            ' Refresh after Original lets the freshly loaded photo be shown before rotating. The
            ' first and third rotations swap width and height; the second keeps them.
            Ui.Raise(f, "mOriginal_Click")
            f.MainPic.Refresh()
            Ui.Raise(f, rotation)
            sizes.Add(f.MainPic.Image.Size)
        Next
        File.Delete(photoFile)
        Assert.Equal({New Size(472, 380), New Size(380, 472), New Size(472, 380)}, sizes)

        ' With no readable picture left, a step reports each file once and stops.
        Dim names = CType(Ui.Field(f, "fnames"), String())
        Dim notPhoto = Path.Combine(Path.GetTempPath(), "notes.txt")
        File.WriteAllText(notPhoto, "not a picture")
        ' Every entry now names a text file. Next and Previous must each show exactly one message
        ' per file and then stop.
        For i = 0 To names.Length - 1
            names(i) = notPhoto
        Next
        Assert.Equal(names.Length, Ui.Messages(Sub() Ui.Raise(f, "NxtBTN_Click")).Count)
        Assert.Equal(names.Length, Ui.Messages(Sub() Ui.Raise(f, "PrvBTN_Click")).Count)
        ' The slide show starts from an empty frame and keeps the last picture past an unreadable one.
        Dim photoPath = Path.Combine(Path.GetTempPath(), "photo.bmp")
        Using photo As New Bitmap(30, 20)
            photo.Save(photoPath, Imaging.ImageFormat.Bmp)
        End Using
        ' Only the first entry is readable. After one tick per entry, the 30 by 20 photo must
        ' still be shown past the unreadable ones.
        names(0) = photoPath
        f.MainPic.Image = Nothing
        For i = 0 To names.Length - 1
            Ui.Raise(f, "Timer1_Tick")
        Next
        Assert.Equal(New Size(30, 20), f.MainPic.Image.Size)
        File.Delete(photoPath)
        File.Delete(notPhoto)

        ' The toolbar music button follows the menu's caption.
        f.mPlay.Text = "Play Music - Off"
        ' The output is searched case-insensitively for "stop".
        Dim said = Ui.Output(Sub() Ui.Raise(f, "ToolStripButton3_Click"))
        Assert.Contains("stop", said, StringComparison.OrdinalIgnoreCase)
        Assert.Equal("Play Music - On", f.mPlay.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BlockFormReportsHowLongTheBlockLasted()
        Dim f = Ui.Open(Of Evtelor.BlockForm)()
        ' Press, pump events for one second so the form's timers run, then release. The one
        ' message must match "You lasted N seconds." with N parsed in the current culture.
        Dim shown = Ui.Messages(Sub()
                                    Mouse(f.MainBox, "OnMouseDown", 50, 25)
                                    Dim until = DateTime.Now.AddSeconds(1)
                                    While DateTime.Now < until
                                        Application.DoEvents()
                                    End While
                                    Mouse(f.MainBox, "OnMouseUp", 50, 25)
                                End Sub)
        Dim m = Text.RegularExpressions.Regex.Match(shown(0), "^You lasted ([\d.]+) seconds\.$")
        Assert.True(m.Success, shown(0))
        Assert.True(Double.Parse(m.Groups(1).Value, Globalization.CultureInfo.CurrentCulture) > 0)

        ' A block that hits the main box ends the game in that tick, with every block back at its start.
        Dim boxes = {f.Box1, f.Box2, f.Box3, f.Box4}
        Dim starts = boxes.Select(Function(b) b.Location).ToArray()
        Mouse(f.MainBox, "OnMouseDown", 50, 25)
        ' Moving Box1 onto MainBox while pressed makes a single tick detect the hit.
        f.Box1.Location = f.MainBox.Location
        shown = Ui.Messages(Sub() Ui.Raise(f, "Timer1_Tick"))
        Assert.StartsWith("You lasted", shown(0))
        Assert.Equal(starts, boxes.Select(Function(b) b.Location).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub WallPaperSavesThePictureWithoutUser32()
        Dim f = Ui.Open(Of Evtelor.Wall_Paper)()
        ' An 8 by 8 bitmap is enough to save. The message must be the path joined with "/", while
        ' the file is checked at the Path.Combine path.
        f.pb_image.Image = New Bitmap(8, 8)
        Dim shown = Ui.Messages(Sub() Ui.Raise(f, "btn_set_Click"))
        Dim saved = Path.Combine(Ui.StartupPath, "myNewWallpaper.bmp")
        Assert.Equal({Ui.StartupPath & "/myNewWallpaper.bmp"}, shown)
        Assert.True(File.Exists(saved))
        File.Delete(saved)
        f.Close()
    End Sub
End Class

' Runs a picture puzzle form that picks a random image from the Puzzles folder, takes its cells
' from PicClip in a Rows x Cols grid, and lets the user scramble them and put them back by
' dropping one cell onto another to swap them. Pictures holds the cells in display order and
' PicRect holds their places on screen. GetPic fills Pictures, PicClipDisplay draws it into
' MyImage, and the mouse handlers swap entries between those two calls. A grid size button must
' set Rows, Cols and both arrays before GetPic runs. The other handlers drive the agent character
' through CtlAgent, the cursor, music and help, and Init restores the saved agent and cursor from
' two cookie files.
Imports System.IO

Partial Public Class Puzzles

    ''' <summary>
    ''' Every path found in the Puzzles folder, re-read in full whenever a picture is added.
    ''' </summary>
    Dim fnames() As String
    ''' <summary>
    ''' Count of usable entries at the front of fnames; random picks are drawn only from 0 to
    ''' FileNumbers - 1, and the count shrinks as unreadable files are moved past it.
    ''' </summary>
    Dim FileNumbers As Integer
    ''' <summary>
    ''' Index into fnames of the picture now shown.
    ''' </summary>
    Dim FileIdx As Integer

    Dim Optionflag As Boolean
    Dim NumControls As Integer
    ''' <summary>
    ''' Cells in the order they are displayed; a swap exchanges two entries here. The array holds
    ''' Rows*Cols+1 slots, so 5 for the default 2x2 grid.
    ''' </summary>
    Dim Pictures(4) As Bitmap
    ''' <summary>
    ''' Screen place of each display slot, filled by PicClipDisplay and hit-tested by the mouse
    ''' handlers.
    ''' </summary>
    Dim PicRect(4) As Rectangle
    Dim MyOriginalPoint As Point

    ''' <summary>
    ''' Draws straight onto PicBox's surface, so what it paints lasts only until PicBox repaints
    ''' from its Image.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' Draws into MyImage, the bitmap set as PicBox.Image, so what it paints survives repaints.
    ''' </summary>
    Dim ImageGraphics As Graphics

    Dim MouseDownPic As Bitmap
    Dim MouseUpPic As Bitmap
    ''' <summary>
    ''' Slots picked up and dropped on; MouseUp swaps Pictures at these two indexes.
    ''' </summary>
    Dim MouseDownIdx As Integer
    Dim MouseUpIdx As Integer
    ''' <summary>
    ''' True only from a MouseDown over a cell until the next MouseUp; MouseMove draws the drag
    ''' preview only while it is set.
    ''' </summary>
    Dim DragFlag As Boolean
    ''' <summary>
    ''' The 380 x 472 bitmap that PicClipDisplay divides into the grid.
    ''' </summary>
    Dim MyImage As Bitmap

    Dim CtlAgent As New MyAgentFunctions()
    '' Agents
    Dim TempMSagent As String
    Dim TempCursor As String
    ''' <summary>
    ''' Size of the drag preview drawn by MouseMove, set by each grid size button.
    ''' </summary>
    Dim DragPicW As Integer
    Dim DragPicH As Integer
    ''' <summary>
    ''' One shared generator for every random file pick.
    ''' </summary>
    Dim rand As New Random

    Public Sub New()
        InitializeComponent()
        AddHandler PicBox.MouseDown, AddressOf PicBox_MouseDown
        AddHandler PicBox.MouseUp, AddressOf PicBox_MouseUp
    End Sub

    Private Sub Puzzle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it sets TempMSagent from the agent cookie.
        Init()
        ''Agent
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with pictures")
        ' Blocks the UI thread for two seconds before any picture is loaded.
        System.Threading.Thread.Sleep(2000)

        Optionflag = False
        NumControls = 0

        ' The default 2x2 grid matches the five slots Pictures and PicRect were declared with.
        PicClip.Rows = 2
        PicClip.Cols = 2
        ' Every file in the folder is listed, not only images; unreadable ones are caught when
        ' they are loaded.
        ' A forward slash: the names are handed to libgdiplus, which takes no backslash paths.
        fnames = Directory.GetFiles(Application.StartupPath & "/Puzzles")

        ' A blank white bitmap is set first so PicBox still has an image when the folder is empty.
        MyImage = New Bitmap(380, 472)

        g = PicBox.CreateGraphics()
        PicBox.Image = MyImage
        ImageGraphics = Graphics.FromImage(MyImage)

        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)

        FileNumbers = fnames.Length
        If FileNumbers > 0 Then
            Try
                FileIdx = rand.Next(0, FileNumbers)
                ' Using disposes the source image, which releases the file; only the scaled 380 x
                ' 472 copy is kept.
                Using SourceImage As Image = Image.FromFile(fnames(FileIdx))
                    MyImage = New Bitmap(SourceImage, 380, 472)
                End Using
                PicBox.Image = MyImage

                OriginalPic.Image = Image.FromFile(fnames(FileIdx))
                PicClip.Picture = Image.FromFile(fnames(FileIdx))
                ' ImageGraphics is re-created because the earlier one still draws into the first
                ' blank bitmap.
                ImageGraphics = Graphics.FromImage(MyImage)
                GetPic()
                PicClipDisplay()
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format " & fnames(FileIdx))
                ' Falls back to NextBTN_Click for another random pick, which also drops any
                ' further unreadable files from the range.
                NextBTN_Click(sender, e)
            End Try
        Else
            MessageBox.Show("No Pictures")
        End If
        DragFlag = False
    End Sub

    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBTN.Click
        If FileNumbers > 0 Then
            Try
                FileIdx = rand.Next(0, FileNumbers)
                OriginalPic.Image = Image.FromFile(fnames(FileIdx))
                PicClip.Picture = Image.FromFile(fnames(FileIdx))
                ' GetPic must follow the new Picture so that Pictures holds cells of the new
                ' image, not the old one.
                GetPic()
                PicClipDisplay()
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format " & fnames(FileIdx))
                ' The unreadable file is moved out of the used range so it is not picked again.
                fnames(FileIdx) = fnames(FileNumbers - 1)
                FileNumbers -= 1
                NextBTN_Click(sender, e)
            End Try
        End If
    End Sub

    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        If FileNumbers > 0 Then
            Try
                ' Picks a random file the same way as NextBTN_Click, with the same removal of
                ' unreadable files.
                FileIdx = rand.Next(0, FileNumbers)
                OriginalPic.Image = Image.FromFile(fnames(FileIdx))
                PicClip.Picture = Image.FromFile(fnames(FileIdx))
                GetPic()
                PicClipDisplay()
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format " & fnames(FileIdx))
                ' The unreadable file is moved out of the used range so it is not picked again.
                fnames(FileIdx) = fnames(FileNumbers - 1)
                FileNumbers -= 1
                PrvBTN_Click(sender, e)
            End Try
        End If
    End Sub

    Private Sub TwoRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoRB.CheckedChanged
        ' Each size button clears both surfaces, sets the grid, re-sizes the arrays and then
        ' refills and redraws them; the same steps follow in the three handlers below.
        DragPicW = 96
        DragPicH = 96
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        ''Clean up
        PicClip.Rows = 2
        PicClip.Cols = 2
        ' ReDim without Preserve drops the old cells; slots 0 to Rows*Cols-1 are refilled by
        ' GetPic.
        ReDim Pictures(4)
        ReDim PicRect(4)
        ' GetPic reads Rows and Cols to set NumControls, so the grid must be set first.
        GetPic()
        PicClipDisplay()
    End Sub

    Private Sub ThreeRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeRB.CheckedChanged
        DragPicW = 75
        DragPicH = 75
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        ''Clean up
        PicClip.Rows = 3
        PicClip.Cols = 3
        ReDim Pictures(9)
        ReDim PicRect(9)
        GetPic()
        PicClipDisplay()
    End Sub

    Private Sub FourRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourRB.CheckedChanged
        DragPicW = 50
        DragPicH = 50
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        ''Clean up
        PicClip.Rows = 4
        PicClip.Cols = 4
        '' End Clean up
        ReDim Pictures(16)
        ReDim PicRect(16)
        GetPic()
        PicClipDisplay()
    End Sub

    Private Sub FiveRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveRB.CheckedChanged
        DragPicW = 24
        DragPicH = 24
        g.Clear(Color.White)
        ImageGraphics.Clear(Color.White)
        ''Clean up
        PicClip.Rows = 5
        PicClip.Cols = 5
        '' End Clean up
        ReDim Pictures(25)
        ReDim PicRect(25)
        GetPic()
        PicClipDisplay()
    End Sub

    Private Sub OrgBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrgBTN.Click
        ' Reloading every cell from PicClip in index order undoes all swaps.
        GetPic()
        PicClipDisplay()
    End Sub

    Private Sub ScrmBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrmBTN.Click
        Dim i, j As Integer
        Dim r1, r2 As Integer
        Dim R As New Random
        ' 50 x 50 = 2500 random swaps; with a 2x2 grid, Next(0, 4) gives indexes 0 to 3, and a
        ' swap of a slot with itself changes nothing.
        For i = 1 To 50
            For j = 1 To 50
                r1 = R.Next(0, NumControls)
                r2 = R.Next(0, NumControls)
                Dim temp As Bitmap
                temp = Pictures(r1)
                Pictures(r1) = Pictures(r2)
                Pictures(r2) = temp
            Next j
        Next i
        PicClipDisplay()
    End Sub

    Private Sub GetPic()
        Dim i As Object
        ' Add next to the original controls
        NumControls = PicClip.Rows * PicClip.Cols
        For i = 0 To NumControls - 1
            Pictures(i) = PicClip.GraphicCell(i)
        Next
    End Sub


    ''' <summary>
    ''' Draws the cells into MyImage in the order of Pictures, cell i at place i of the Rows x Cols
    ''' grid, left to right then top to bottom. PicRect keeps each place for the mouse handlers.
    ''' </summary>
    Private Sub PicClipDisplay()
        ' Integer division: with a 3x3 grid, w = 380 \ 3 = 126 and h = 472 \ 3 = 157, which leaves
        ' a 2-pixel strip at the right and a 1-pixel strip at the bottom that no cell covers.
        Dim w As Integer = MyImage.Width \ PicClip.Cols
        Dim h As Integer = MyImage.Height \ PicClip.Rows
        ImageGraphics.Clear(Color.White)
        For i As Integer = 0 To NumControls - 1
            ' Slot i goes to column i Mod Cols and row i \ Cols; in a 3x3 grid slot 5 lands at
            ' column 2, row 1, which is the rectangle (252, 157, 126, 157).
            PicRect(i) = New Rectangle((i Mod PicClip.Cols) * w, (i \ PicClip.Cols) * h, w, h)
            ImageGraphics.DrawImage(Pictures(i), PicRect(i))
        Next
        ' Refresh repaints PicBox from MyImage, which also wipes any drag preview that g painted
        ' on the screen.
        PicBox.Refresh()
    End Sub

    ''' <summary>
    ''' Picks up the cell under the pointer; PicBox_MouseMove shows it while it is dragged.
    ''' </summary>
    Private Sub PicBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        For i As Integer = 0 To NumControls - 1
            ' Rectangle.Contains excludes the right and bottom edges, so cells that share an edge
            ' never both match and at most one slot is picked.
            If PicRect(i).Contains(e.Location) Then
                MouseDownIdx = i
                MouseDownPic = Pictures(i)
                DragFlag = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Dropping the cell on another one swaps the two.
    ''' </summary>
    Private Sub PicBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A mouse up with no cell picked up does nothing, not even a redraw.
        If Not DragFlag Then Exit Sub
        DragFlag = False
        For i As Integer = 0 To NumControls - 1
            If PicRect(i).Contains(e.Location) Then
                MouseUpIdx = i
                MouseUpPic = Pictures(i)
                ' Both entries are written after the drop slot is read, so the two cells trade
                ' places; dropping a cell on its own slot leaves it unchanged.
                Pictures(MouseUpIdx) = MouseDownPic
                Pictures(MouseDownIdx) = MouseUpPic
            End If
        Next
        ' Runs even when the drop lands outside every cell, so the preview trail is cleared and
        ' the order stays as it was.
        PicClipDisplay()
    End Sub

    Private Sub PicBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicBox.MouseMove
        ' Draw the current bitmap
        If DragFlag Then
            ' Each move paints another copy onto the screen and leaves a trail until
            ' PicClipDisplay repaints.
            g.DrawImage(MouseDownPic, e.X, e.Y, DragPicW, DragPicH)
        End If
    End Sub

    Private Sub mAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAdd.Click
        'Add new pictures clips to the original DB
        Dim AddForm As New AddPictures
        ' When the dialog is not cancelled, the file is checked and copied in; a cancel with no
        ' pictures at all closes the form.
        If AddForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' Read the file name
            Dim FileName As String
            Dim TempTestPic As Bitmap
            Dim NewPicName As String
            FileName = AddForm.NewFileName
            NewPicName = AddForm.NewPicName
            Try
                ' Loading the file first rejects anything that cannot be read as an image before
                ' it is copied into Puzzles.
                TempTestPic = Image.FromFile(FileName)
            Catch ex As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")
                Return
            End Try
            Try
                Dim SavePic As String = Application.StartupPath & "\Puzzles\" & NewPicName
                ' File.Copy does not overwrite, so a name already in Puzzles fails here and
                ' nothing is added.
                File.Copy(FileName, SavePic)
            Catch ex As Exception
                MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
                Return
            End Try
            ' Re-reading the folder brings the new file into the pick range and also restores
            ' entries that were removed as unreadable.
            fnames = Directory.GetFiles(Application.StartupPath & "/Puzzles")
            FileNumbers = fnames.Length
        ElseIf FileNumbers = 0 Then
            CtlAgent.speakAgent("Bye Bye Copy the pictures and come back soon")
            '' sleep for two seconds
            System.Threading.Thread.Sleep(2000)
            CtlAgent.UnloadAgent(TempMSagent)
            Me.Close()
        End If

    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        ''To change the MSAgent characters
        Dim Mysetup As New MSagents
        If Mysetup.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If Mysetup.MSagent <> Nothing Then
                ''delete
                CtlAgent.UnloadAgent(TempMSagent)

                ' The old character is unloaded first because UnloadAgent takes its name, which is
                ' overwritten here.
                TempMSagent = Mysetup.MSagent
                ''load new characters
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")

            End If
        End If
        '' sleep for two seconds
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub Puzzles_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The farewell is followed by a five-second block on the UI thread before the character is
        ' unloaded.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        '' five seconds
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A cursor loaded from a file is disposed; the shared default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub


    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim locx, locy As Integer
        Dim MyMover As New MoveAgent

        If MyMover.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            locx = MyMover.TempLocX
            locy = MyMover.TempLocY
            ' The dialog's coordinates are passed to MoveAgent unchanged.
            CtlAgent.MoveAgent(locx, locy)
        End If
    End Sub


    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        ' Change cursor
        Dim Mycursor As New MyCursors
        Dim FName As String
        If Mycursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            FName = Mycursor.NewCursor
            ' TempCursor is set even when no cursor was chosen; the form's cursor changes only for
            ' a name that is not Nothing.
            TempCursor = FName
            If FName <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        '' sleep for two seconds
        System.Threading.Thread.Sleep(2000)

    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        'Read the file name 
        Dim TempFileName As String
        Dim MySound As New GetSoundFiles
        ' The menu text itself holds the play state: "On" means nothing is open and the next click
        ' picks and plays a file, and any other text stops and closes the player.
        If mPlay.Text = "Play Music - On" Then
            'Read the name 
            If MySound.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                TempFileName = MySound.NewFileName
                If Not TempFileName = Nothing Then
                    AxMMControl1.FileName = TempFileName
                    ' The file is opened before it is played, and the player is stopped before it
                    ' is closed.
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Stop the current sound
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If

    End Sub
    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' The menu text is reset and the player closed only when notifyCode is 1, which puts the
        ' next click back into the pick-and-play branch.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub


    Private Sub Init()
        ''Agent cookie
        Dim CharacterCookie As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim Agentreader As New StreamReader(CharacterCookie)
        ''Cursor cookie
        Dim CursorCookie As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim Cursorreader As New StreamReader(CursorCookie)

        Dim TempAgent As String
        Dim TempMycursor As String
        ''Read past setup
        Try
            Agentreader.BaseStream.Seek(0, SeekOrigin.Begin)
            TempAgent = Agentreader.ReadLine
            CharacterCookie.Close()
            Agentreader.Close()

            TempMSagent = TempAgent
            ' An empty or new cookie falls back to the character name "Merlin".
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        '''''End Read
        ''Read cursor
        Try
            ' The first line of the cursor cookie is a file name within MyCursors.
            Cursorreader.BaseStream.Seek(0, SeekOrigin.Begin)
            TempMycursor = Cursorreader.ReadLine
            ' Add new cursor 
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempMycursor)
            CursorCookie.Close()
            Cursorreader.Close()
        Catch ex As Exception
            CursorCookie.Close()
            ' Any failure while reading or loading the saved cursor leaves the default cursor in
            ' place.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        'Read the file name 
        Dim TempFileName As String
        Dim MySound As New GetSoundFiles
        ' Same toggle as mPlay_Click and keyed on mPlay.Text, so the toolbar button and the menu
        ' item stay in step.
        If mPlay.Text = "Play Music - On" Then
            'Read the name 
            If MySound.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                TempFileName = MySound.NewFileName
                If Not TempFileName = Nothing Then
                    AxMMControl1.FileName = TempFileName
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            'Stop the current sound
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Change cursor
        Dim Mycursor As New MyCursors
        Dim FName As String
        ' Same steps as mCursor_Click, including the two-second block even when the dialog is
        ' cancelled.
        If Mycursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            FName = Mycursor.NewCursor
            TempCursor = FName
            If FName <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        '' sleep for two seconds
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ''To change the MSAgent characters
        Dim Mysetup As New MSagents
        ' Same steps as mSpeechChar_Click: unload the old character, store the new name, then load
        ' it.
        If Mysetup.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If Mysetup.MSagent <> Nothing Then
                ''delete
                CtlAgent.UnloadAgent(TempMSagent)

                TempMSagent = Mysetup.MSagent
                ''load new characters
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")

            End If
        End If
        '' sleep for two seconds
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Opens the same help file as MnuHelp_Click.
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class

' Runs a photo album window over the files in the Album folder under the application directory.
' The file list in fnames, its count in FileNumbers and the position FileIdx are shared by the
' Next, Previous and slide-show timer handlers, which wrap around at the ends of the list. The
' effect and rotate items work on whatever image the picture box holds, while the original and
' edge items reload the current file from disk. Load must run Init before the agent is loaded,
' because Init supplies the character name and cursor saved in cookie files. Adding a picture
' copies it into the folder and rescans the list, and the agent, cursor and music items make their
' changes through their own dialogs.
Imports System.IO
Imports System.Threading

Public Class photoalbum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Full paths of the Album folder's files as returned by GetFiles; the array is replaced whole
    ''' on load and after each added picture.
    ''' </summary>
    Dim fnames() As String
    ''' <summary>
    ''' Kept equal to fnames.Length; the navigation handlers check that it is above zero before
    ''' touching fnames.
    ''' </summary>
    Dim FileNumbers As Integer
    ''' <summary>
    ''' Position of the shown file in fnames, from 0 to FileNumbers - 1; it is set to 0 on load and
    ''' moved by Next, Previous and the timer.
    ''' </summary>
    Dim FileIdx As Integer
    ''' <summary>
    ''' The unreadable files passed over in one Next or Previous step, so a step stops once every
    ''' file has been tried.
    ''' </summary>
    Dim Skipped As Integer
    ''' <summary>
    ''' Form-level bitmap read by the swirl handler; the other effect handlers declare their own
    ''' local TempPic, which hides this one.
    ''' </summary>
    Dim TempPic As Bitmap
    Dim CurrentPath As Object = System.IO.Directory.GetCurrentDirectory
    ''' <summary>
    ''' One agent helper for the form's lifetime; TempMSagent names the character it currently has
    ''' loaded.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Character name read from AgentCookie.dat by Init, or Merlin when the file is empty; it is
    ''' later replaced from the character dialog.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name last picked in the cursor dialog, resolved under the MyCursors folder.
    ''' </summary>
    Dim TempCursor As String

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub photoalbum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Every file in the Album folder is listed, not only pictures. Files that are not images
        ' are reported when they are opened.
        ' A forward slash: the names are handed to libgdiplus, which takes no backslash paths.
        fnames = System.IO.Directory.GetFiles(Application.StartupPath & "/Album")
        FileNumbers = fnames.Length
        ' Init has to come first, because it fills TempMSagent and sets the cursor before
        ' loadAgent uses the name.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets enjoy your photo album")
        ' Blocks the UI thread for five seconds so the greeting is heard before the first picture
        ' appears.
        Thread.Sleep(5000)

        If FileNumbers > 0 Then
            FileIdx = 0
            Try 'opening the first image file
                ' A failure leaves the picture box empty but keeps FileIdx at 0, so Next starts
                ' from the second file.
                MainPic.Image = Image.FromFile(fnames(FileIdx))
            Catch ex As Exception
                MessageBox.Show("Invalid Picture format " & fnames(FileIdx))
            End Try
        Else
            ' With an empty folder the image menus are disabled, since they all need an image, and
            ' the add dialog opens at once; cancelling it closes the form.
            mEffects.Enabled = False
            mImgViews.Enabled = False
            mRotate.Enabled = False
            FileNumbers = 0
            MessageBox.Show("There are no pictures in the album. Add pictures")
            mAddPic_Click(sender, e)
        End If
    End Sub

    Private Sub NxtBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NxtBTN.Click
        If FileNumbers > 0 Then
            FileIdx = FileIdx + 1
            ' Wraps past the last file to index 0; with 3 files, 2 + 1 = 3 is greater than 2, so
            ' the index becomes 0.
            If FileIdx > FileNumbers - 1 Then FileIdx = 0
            Try
                MainPic.Image = Image.FromFile(fnames(FileIdx))
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format" & " " & fnames(FileIdx))

                ' An unreadable file is skipped by moving straight on to the next one, until every
                ' file has been tried.
                Skipped = Skipped + 1
                ' Skipped grows by one per failed file as the calls nest. With 3 files that all
                ' fail, Skipped reaches 1, 2, then 3, and the third call stops because 3 < 3 is
                ' false, after three messages.
                If Skipped < FileNumbers Then NxtBTN_Click(sender, e)
            End Try
            ' Reached after the load or the nested call returns, so the count starts again at zero
            ' for the next click.
            Skipped = 0
        End If

    End Sub

    Private Sub PrvBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrvBTN.Click
        If FileNumbers > 0 Then
            FileIdx = FileIdx - 1
            ' Wraps before the first file to the last one: at index 0 the step gives -1, which
            ' becomes FileNumbers - 1.
            If FileIdx < 0 Then FileIdx = FileNumbers - 1
            Try
                MainPic.Image = Image.FromFile(fnames(FileIdx))
            Catch ex As Exception
                MessageBox.Show("Invalid Pictute Format" & " " & fnames(FileIdx))
                Skipped = Skipped + 1
                ' Same skip rule as Next, moving backwards through unreadable files.
                If Skipped < FileNumbers Then PrvBTN_Click(sender, e)
            End Try
            Skipped = 0
        End If

    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' The trackbar sets the slide delay in steps of 400 ms; a value of 5 gives a tick every
        ' 2000 ms.
        Timer1.Interval = TrackBar1.Value * 400
    End Sub

    Private Sub bTNSlideShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTNSlideShow.Click
        If FileNumbers > 0 Then
            ' Manual navigation and the picture menus stay disabled while the timer runs, so only
            ' ticks change FileIdx and the shown image.
            Timer1.Enabled = True
            NxtBTN.Enabled = False
            PrvBTN.Enabled = False
            mAddPics.Enabled = False
            mEffects.Enabled = False
            mImgViews.Enabled = False
            mRotate.Enabled = False
        End If
    End Sub

    Private Sub bTNstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTNstop.Click
        If FileNumbers > 0 Then
            ' Reverses the slide-show lock; because of the guard, nothing is re-enabled when the
            ' album is empty.
            Timer1.Enabled = False
            NxtBTN.Enabled = True
            PrvBTN.Enabled = True
            mAddPics.Enabled = True
            mEffects.Enabled = True
            mImgViews.Enabled = True
            mRotate.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If FileNumbers > 0 Then
            FileIdx = FileIdx + 1
            ' Same wrap-around as the Next button.
            If FileIdx > FileNumbers - 1 Then FileIdx = 0
            Try
                ' The previous image is disposed once the next one has loaded. Any failure here is
                ' ignored so the show keeps running, and the next tick tries the following file.
                Dim NextPic As Image = Image.FromFile(fnames(FileIdx))
                If MainPic.Image IsNot Nothing Then MainPic.Image.Dispose()
                MainPic.Image = NextPic
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub mEmboss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mEmboss.Click
        ' Assigning the displayed Image to a Bitmap variable keeps a reference to the same object,
        ' not a copy, so whatever the filter does to it is what Refresh redraws. The assignment
        ' needs the image to be a Bitmap.
        Dim TempPic As System.Drawing.Bitmap = MainPic.Image
        MyImageFilters.Emboss(TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mContrast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mContrast.Click
        ' Contrast filtering
        Dim TrackBar3Value As Integer = 25
        Dim TempPic As System.Drawing.Bitmap = MainPic.Image
        MyImageFilters.ContrastFilter(TrackBar3Value, TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mDiffuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDiffuse.Click
        Dim TempPic As Bitmap = MainPic.Image
        MyImageFilters.Diffuse(TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mGrayscale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mGrayscale.Click
        Dim TempPic As Bitmap = MainPic.Image
        MyImageFilters.Grayscale(TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mInvert.Click

        Dim TempPic As Bitmap = MainPic.Image
        MyImageFilters.Invert(TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mAddPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddPic.Click
        Dim NewFileName, FilePath As String

        Dim MyPicForm As AddPictures = New AddPictures
        If MyPicForm.ShowDialog() <> DialogResult.Cancel Then
            NewFileName = MyPicForm.NewFileName
            Dim NewPicName As String = MyPicForm.NewPicName

            Dim TempPic As Bitmap
            Try
                ' Loading the chosen file first confirms that it opens as an image before anything
                ' is copied into the album.
                TempPic = Image.FromFile(NewFileName)
            Catch ex As Exception
                MessageBox.Show("Invalid image file", "Add Pictures")

                Exit Sub
            End Try

            Try
                FilePath = Application.StartupPath & "\Album\" & NewPicName

                ' File.Copy without an overwrite flag throws when the name already exists in the
                ' album, which leads to the message below.
                File.Copy(NewFileName, FilePath)
            Catch ex As Exception
                MessageBox.Show("Error in copying or picture already copied", "Add Pictures")
                Exit Sub
            End Try

            ' The folder is rescanned so the new file is counted. FileIdx is left as it was, so
            ' Next and Previous carry on from that position in the refreshed list, not from the
            ' added picture.
            fnames = System.IO.Directory.GetFiles(Application.StartupPath & "/Album")
            FileNumbers = fnames.Length
            ' Shows the source file that was just copied and re-enables the menus that are
            ' disabled for an empty album.
            MainPic.Image = Image.FromFile(NewFileName)
            mEffects.Enabled = True
            mImgViews.Enabled = True
            mRotate.Enabled = True
        Else
            ' Cancelling ends the program only when the album is empty: the agent says goodbye, is
            ' unloaded and the form closes.
            If FileNumbers = 0 Then    ' if cancel selected when there are no pictures
                CtlAgent.speakAgent("Bye Bye Copy the pictures and come back soon")
                Thread.Sleep(5000)
                CtlAgent.UnloadAgent(TempMSagent)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub mBrightness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBrightness.Click
        Dim TrackBar3Value As Integer = 25

        Dim TempPic As Bitmap = MainPic.Image
        MyImageFilters.BrightnessFilter(TrackBar3Value, TempPic)
        MainPic.Refresh()
    End Sub

    Private Sub mEdges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mEdges.Click
        ' Starts from the file on disk rather than the picture box, so earlier effects and
        ' rotations are dropped; the image is scaled to 472 by 448 first.
        Dim TempPic As Bitmap = New Bitmap(Image.FromFile(fnames(FileIdx)), 472, 448)

        ' The filter gets a clone, and the bitmap it returns replaces the displayed image.
        TempPic = MyImageFilters.EdgeDifference(CType(TempPic.Clone(), Bitmap), 25)
        MainPic.Image = TempPic
        MainPic.Refresh()
    End Sub

    Private Sub mJitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mJitter.Click
        Dim TempPic As Bitmap = MainPic.Image
        MyImageFilters.RandomJitter(TempPic, 75)
        MainPic.Refresh()

    End Sub

    Private Sub mSwirl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Works on the form-level TempPic field, not on the picture box's image.
        MyImageFilters.Swirl(TempPic, 0.02, False)
        MainPic.Refresh()

    End Sub

    Private Sub mSphere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSphere.Click
        ' Hands the displayed image straight to the filter; the moire and water items do the same
        ' without a local variable.
        MyImageFilters.Sphere(MainPic.Image, False)
        MainPic.Refresh()

    End Sub

    Private Sub mMoire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoire.Click
        MyImageFilters.Moire(MainPic.Image, 3.14)
        MainPic.Refresh()
    End Sub

    Private Sub mWater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mWater.Click
        MyImageFilters.Water(MainPic.Image, 15, False)
        MainPic.Refresh()

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' A copy of the displayed image is rotated (libgdiplus fails to rotate a picture it has
        ' drawn). Rotations add up until the picture is reloaded.
        MainPic.Image = New Bitmap(MainPic.Image)
        MainPic.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        MainPic.Refresh()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        MainPic.Image = New Bitmap(MainPic.Image)
        MainPic.Image.RotateFlip(RotateFlipType.Rotate180FlipNone)
        MainPic.Refresh()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        MainPic.Image = New Bitmap(MainPic.Image)
        MainPic.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        MainPic.Refresh()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MainPic.Image.RotateFlip(RotateFlipType.RotateNoneFlipNone)
        MainPic.Refresh()
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim MyMSagents As MSagents = New MSagents
        If MyMSagents.ShowDialog() <> DialogResult.Cancel Then
            ' A VB string compared with Nothing by <> treats Nothing as empty, so an empty choice
            ' also keeps the current character.
            If MyMSagents.MSagent <> Nothing Then
                ' The old character is unloaded under the name it was loaded with before
                ' TempMSagent changes, so the name matches the loaded agent for the final unload
                ' when the form closes.
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MyMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If

        End If
        ' Pauses two seconds whether or not a character was chosen.
        Thread.Sleep(2000)
    End Sub

    Private Sub photoalbum_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Farewell animation and speech, held for five seconds before the agent is unloaded.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' A cursor built from a file is disposed here; the stock default cursor is left alone.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MoveAgentFrm As New MoveAgent

        If MoveAgentFrm.ShowDialog <> DialogResult.Cancel Then
            ' The coordinates are read from the dialog only when it was not cancelled.
            Dim TempLocX As Integer = MoveAgentFrm.TempLocX
            Dim TempLocY As Integer = MoveAgentFrm.TempLocY
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim MyCursorFrm As New MyCursors
        If MyCursorFrm.ShowDialog <> DialogResult.Cancel Then
            TempCursor = MyCursorFrm.NewCursor
            If TempCursor <> Nothing Then
                ' The chosen file name is joined to the MyCursors folder under the application
                ' directory.
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim NewFileName As String
        Dim MyPlayForm As GetSoundFiles = New GetSoundFiles
        ' The menu text is the only record of playback state. On means nothing is playing and a
        ' click picks and starts a file; Off means the next click stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If MyPlayForm.ShowDialog() <> DialogResult.Cancel Then
                NewFileName = MyPlayForm.NewFileName
                If NewFileName <> Nothing Then
                    AxMMControl1.FileName = NewFileName
                    AxMMControl1.Command = "Open"
                    ' The device must be opened on the file before Play is sent.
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


    Private Sub AxMMControl1_Done(ByVal sender As Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When the Done event reports code 1, the menu text is reset and the device closed, so the
        ' next click opens a fresh file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty cookie file on first run instead of failing, so ReadLine
        ' then returns Nothing.
        Dim TempFilestream As New System.IO.FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", System.IO.FileMode.OpenOrCreate)
        Dim TempReader As New System.IO.StreamReader(TempFilestream)

        Dim CursorFileStream As New System.IO.FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", System.IO.FileMode.OpenOrCreate)
        Dim TempCursorReader As New System.IO.StreamReader(CursorFileStream)
        Dim ReadMSagent, ReadCursor As String

        Try
            TempReader.BaseStream.Seek(0, SeekOrigin.Begin)
            ReadMSagent = TempReader.ReadLine
            TempFilestream.Close()
            TempReader.Close()
            TempMSagent = ReadMSagent
            If TempMSagent Is Nothing Then
                ' An empty agent cookie therefore falls back to the Merlin character.
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' Any failure while reading the agent cookie is reported as a missing agent and closes
            ' the form.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            TempCursorReader.BaseStream.Seek(0, SeekOrigin.Begin)
            ReadCursor = TempCursorReader.ReadLine
            ' An empty cursor cookie leaves only the folder path, which cannot be opened as a
            ' cursor, so control passes to the catch and the default cursor is used.
            Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & ReadCursor)
            CursorFileStream.Close()
            TempCursorReader.Close()
        Catch ex As Exception
            CursorFileStream.Close()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub


    Private Sub mOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mOriginal.Click
        ' Reloads the current file, discarding every effect and rotation applied to the shown
        ' image.
        MainPic.Image = Image.FromFile(fnames(FileIdx))
    End Sub

    ''' <summary>
    ''' Toolbar copy of the music item. It shares state through mPlay.Text, so either control can
    ''' stop what the other started.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim NewFileName As String
        Dim MyPlayForm As GetSoundFiles = New GetSoundFiles
        If mPlay.Text = "Play Music - On" Then
            If MyPlayForm.ShowDialog() <> DialogResult.Cancel Then
                NewFileName = MyPlayForm.NewFileName
                If NewFileName <> Nothing Then
                    AxMMControl1.FileName = NewFileName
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
    ''' Toolbar copy of the cursor menu item, with the same two-second pause afterwards.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim MyCursorFrm As New MyCursors
        If MyCursorFrm.ShowDialog <> DialogResult.Cancel Then
            TempCursor = MyCursorFrm.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar copy of the character menu item, with the same unload-then-load order.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim MyMSagents As MSagents = New MSagents
        If MyMSagents.ShowDialog() <> DialogResult.Cancel Then
            If MyMSagents.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MyMSagents.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar copy of the Help menu item, opening the same help file.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class

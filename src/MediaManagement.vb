' A form with three folder trees, one each for pictures, audio and video. Each tree is filled
' lazily: fill adds subfolders with a "*" placeholder child, and the tree's BeforeExpand handler
' swaps the placeholder for real subfolders the first time a node opens. Selecting a folder
' collects files by extension into filenames1, filenames2 or filenames3, with the count kept in
' nooffiles1, nooffiles2 or nooffiles3. Pictures are stepped through with the shared index i, by
' the buttons or by Timer1. Audio and video go into WMP playlists built in list box order, and
' starting one player stops the other.
Imports System.IO

Public Class MediaManagement


    Private Sub MediaManagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SingleDrives As String = ""
        ' GetLogicalDrives gives the root of each drive, and each root is offered in all three
        ' combo boxes.
        Dim IdOfDrives() As String = Directory.GetLogicalDrives()
        For Each SingleDrives In IdOfDrives
            ' Linux's root "/" is written "/." so that its folders read "/./home": Mono takes
            ' "//home" for a network path.
            If SingleDrives = "/" Then SingleDrives = "/."
            ComboBox1.Items.Add(SingleDrives)
            ComboBox2.Items.Add(SingleDrives)
            ComboBox3.Items.Add(SingleDrives)

        Next
        ' All three trees start at the first drive listed, their paths joined with the system's
        ' separator; choosing a drive in a combo box replaces the tree's root.
        TreeFiles1.PathSeparator = Path.DirectorySeparatorChar
        TreeFiles2.PathSeparator = Path.DirectorySeparatorChar
        TreeFiles3.PathSeparator = Path.DirectorySeparatorChar
        ' A root node's text is the drive string itself, so the FullPath of any node below it
        ' starts with a usable drive path.
        Dim RootNode1 As New TreeNode(CStr(ComboBox1.Items(0)))
        Dim RootNode2 As New TreeNode(CStr(ComboBox2.Items(0)))
        Dim RootNode3 As New TreeNode(CStr(ComboBox3.Items(0)))
        TreeFiles1.Nodes.Add(RootNode1)
        ' The root is filled directly, so its first child is a real folder. Expanding it leaves
        ' those children in place instead of clearing and refilling them.
        fill(RootNode1)
        TreeFiles1.Nodes(0).Expand()

        TreeFiles2.Nodes.Add(RootNode2)
        fill(RootNode2)
        TreeFiles2.Nodes(0).Expand()

        TreeFiles3.Nodes.Add(RootNode3)
        fill(RootNode3)
        TreeFiles3.Nodes(0).Expand()

    End Sub
    ''' <summary>
    ''' Adds one child per subfolder, each holding a single "*" placeholder so the tree draws an
    ''' expand glyph without reading deeper folders. If access is refused or the drive is not
    ''' ready, the node keeps whatever children were added before the exception, possibly none.
    ''' </summary>
    Private Sub fill(ByVal dirNode As TreeNode)
        ' FullPath joins node texts from the root down using the PathSeparator set in Load, so a
        ' root "/." with child "home" gives "/./home".
        Dim ActiveDirectory As New System.IO.DirectoryInfo(dirNode.FullPath)


        Try
            Dim subDirectory As System.IO.DirectoryInfo
            For Each subDirectory In ActiveDirectory.GetDirectories
                Dim tvSub As New TreeNode(subDirectory.Name)
                dirNode.Nodes.Add(tvSub)
                ' Only the placeholder is added here; the subfolder's own folders are read when
                ' the user expands it.
                tvSub.Nodes.Add("*")

            Next

        Catch ex As UnauthorizedAccessException
        Catch ex As IOException
            ' A drive that is not ready, such as an empty optical drive, shows no folders.
        End Try

    End Sub
    Private Sub Treefiles1_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeFiles1.BeforeExpand

        ' Only a node still holding the placeholder is refilled. After the first fill its first
        ' child is a real folder name, so later expansions keep the tree as it is.
        If e.Node.Nodes(0).Text = "*" Then
            ' BeginUpdate and EndUpdate stop the tree from redrawing between the clear and the
            ' refill.
            TreeFiles1.BeginUpdate()
            e.Node.Nodes.Clear()
            fill(e.Node)
            TreeFiles1.EndUpdate()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Picking a drive throws away the whole tree and builds a new one rooted at that drive.
        Dim SelectedDrive As New TreeNode(CStr(ComboBox1.SelectedItem))

        TreeFiles1.Nodes.Clear()
        TreeFiles1.Nodes.Add(SelectedDrive)
        fill(SelectedDrive)
        TreeFiles1.Nodes(0).Expand()

    End Sub

    Private Sub Treefiles_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeFiles1.AfterSelect
        Dim objArray As New ArrayList


        Dim allfiles() As String
        Try
            ' The folder is read once; each extension is matched whatever its case.
            Dim names() As String = Directory.GetFiles(e.Node.FullPath)
            ' Lowering the name first lets "A.JPG" match as "a.jpg". Files are added one extension
            ' at a time, so the slideshow shows all JPGs first, then BMPs, and so on.
            allfiles = Array.FindAll(names, Function(f) f.ToLower().EndsWith(".jpg"))
            objArray.AddRange(allfiles)

            allfiles = Array.FindAll(names, Function(f) f.ToLower().EndsWith(".bmp"))
            objArray.AddRange(allfiles)

            allfiles = Array.FindAll(names, Function(f) f.ToLower().EndsWith(".png"))
            objArray.AddRange(allfiles)

            allfiles = Array.FindAll(names, Function(f) f.ToLower().EndsWith(".tif"))
            objArray.AddRange(allfiles)

            allfiles = Array.FindAll(names, Function(f) f.ToLower().EndsWith(".gif"))
            objArray.AddRange(allfiles)
        Catch ex As UnauthorizedAccessException
        Catch ex As IOException
            ' A folder that refuses access, or a drive that is not ready, lists no files.
        End Try
        ' If either exception was caught, objArray holds only what was added before it, so the
        ' array may be empty and nooffiles1 zero.
        filenames1 = CType(objArray.ToArray(GetType(String)), String())

        ' i is the one picture index shared by btnPRV, btnNEXT and Timer1_Tick, so a new folder
        ' always restarts at its first picture.
        i = 0
        nooffiles1 = filenames1.Length
        If nooffiles1 > 0 Then

            ' Str puts a leading space before non-negative numbers, so picture 1 of 5 reads " 1/
            ' 5".
            Label1.Text = Str(i + 1) & "/" & Str(nooffiles1)
            PictureBox1.Image = System.Drawing.Image.FromFile(filenames1(i))
            TextBox1.Text = filenames1(i)
        Else
            ' Label1 and TextBox1 keep the values from the previous folder.
            PictureBox1.Image = Nothing
        End If


    End Sub

    Private Sub btnPRV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRV.Click
        If nooffiles1 > 0 Then
            ' Stepping back from index 0 wraps to the last picture. With 5 files, i goes from 0 to
            ' 4.
            i -= 1
            If i < 0 Then
                i = filenames1.Length - 1
            End If

            PictureBox1.Image = System.Drawing.Image.FromFile(filenames1(i))
            Label1.Text = Str(i + 1) & "/" & Str(nooffiles1)
            TextBox1.Text = filenames1(i)
        End If

    End Sub

    Private Sub btnNEXT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEXT.Click
        If nooffiles1 > 0 Then

            ' Stepping past the last index wraps to 0, mirroring btnPRV.
            i += 1
            If i > filenames1.Length - 1 Then
                i = 0
            End If
            PictureBox1.Image = System.Drawing.Image.FromFile(filenames1(i))
            Label1.Text = Str(i + 1) & "/" & Str(nooffiles1)
            TextBox1.Text = filenames1(i)
        End If

    End Sub

    Private Sub btnPLAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPLAY.Click
        ' While the slideshow runs, only Timer1 moves i. btnSTOP reverses every one of these
        ' Enabled settings.
        btnPRV.Enabled = False
        btnNEXT.Enabled = False
        btnSTOP.Enabled = True
        btnPLAY.Enabled = False
        Timer1.Enabled = True

    End Sub

    Private Sub btnSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTOP.Click
        btnPRV.Enabled = True
        btnNEXT.Enabled = True
        btnSTOP.Enabled = False
        btnPLAY.Enabled = True
        Timer1.Enabled = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If nooffiles1 > 0 Then

            ' Each tick advances and wraps exactly as btnNEXT does.
            i += 1
            If i > filenames1.Length - 1 Then
                i = 0
            End If
            PictureBox1.Image = System.Drawing.Image.FromFile(filenames1(i))
            Label1.Text = Str(i + 1) & "/" & Str(nooffiles1)
            TextBox1.Text = filenames1(i)
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The interval is 10000 ms divided by the slider value. A value of 5 gives 2000 ms and 10
        ' gives 1000 ms, so a higher setting means a faster slideshow.
        Timer1.Interval = CInt(10000 / TrackBar1.Value)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim SelectedDrive As New TreeNode(CStr(ComboBox2.SelectedItem))
        TreeFiles2.Nodes.Clear()
        TreeFiles2.Nodes.Add(SelectedDrive)
        fill(SelectedDrive)
        TreeFiles2.Nodes(0).Expand()

    End Sub

    Private Sub Treefiles2_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeFiles2.AfterSelect
        ListBox1.Items.Clear()
        TextBox2.Text = e.Node.FullPath
        Dim objArray As New ArrayList


        Dim allfiles() As String


        Try
            ' Each pattern is a separate directory read, and the results are appended in pattern
            ' order: all MP3s, then WMAs, WAVs and CDAs.
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.mp3")
            objArray.AddRange(allfiles)

            allfiles = Directory.GetFiles(e.Node.FullPath, "*.wma")
            objArray.AddRange(allfiles)

            allfiles = Directory.GetFiles(e.Node.FullPath, "*.wav")
            objArray.AddRange(allfiles)
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.cda")
            objArray.AddRange(allfiles)
        Catch ex As UnauthorizedAccessException
        Catch ex As IOException
            ' As with pictures, such a folder lists no files.
        End Try


        filenames2 = CType(objArray.ToArray(GetType(String)), String())

        ' A new playlist is created on every selection, even an empty one. The player's current
        ' playlist changes only when files were found.
        Playlist = Me.AxWindowsMediaPlayer3.newPlaylist("media", "")


        nooffiles2 = filenames2.Length
        If nooffiles2 > 0 Then

            For j As Integer = 0 To UBound(filenames2)
                ' Items go into the playlist in the same order as ListBox1, which lets
                ' ListBox1_SelectedIndexChanged use a list index as a playlist index.
                Playlist.appendItem(Me.AxWindowsMediaPlayer3.newMedia(filenames2(j)))
                Dim fullpath As String = CType(filenames2(j), String)

                Dim sRev, Filename As String
                sRev = StrReverse(fullpath)
                ' Takes the text after the last separator. For "C:\Music\song.mp3" (length 17) the
                ' reversed string has "\" at index 8, so Substring(17 - 8 = 9) gives "song.mp3".
                Filename = fullpath.Substring(Len(fullpath) - sRev.IndexOf(Path.DirectorySeparatorChar))
                ListBox1.Items.Add(Filename)
            Next


            ' The video player is stopped before the audio playlist is loaded, so the two players
            ' do not play at once.
            AxWindowsMediaPlayer4.Ctlcontrols.stop()

            AxWindowsMediaPlayer3.currentPlaylist = Playlist
        End If


    End Sub
    ''' <summary>
    ''' Set by Treefiles2_AfterSelect and read by ListBox1_SelectedIndexChanged.
    ''' </summary>
    Dim Playlist As WMPLib.IWMPPlaylist = Nothing

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clearing ListBox1 in Treefiles2_AfterSelect can leave no selection, with index -1; that
        ' case is skipped here.
        If ListBox1.SelectedIndex < 0 Then Return
        AxWindowsMediaPlayer4.Ctlcontrols.stop()
        ' The list index picks the playlist item directly because both were filled in the same
        ' loop.
        AxWindowsMediaPlayer3.Ctlcontrols.playItem(Playlist.Item(ListBox1.SelectedIndex))

    End Sub

    Private Sub Treefiles2_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeFiles2.BeforeExpand
        ' Same lazy fill as Treefiles1_BeforeExpand, applied to the audio tree.
        If e.Node.Nodes(0).Text = "*" Then
            TreeFiles2.BeginUpdate()
            e.Node.Nodes.Clear()
            fill(e.Node)
            TreeFiles2.EndUpdate()
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim SelectedDrive As New TreeNode(CStr(ComboBox3.SelectedItem))
        TreeFiles3.Nodes.Clear()
        TreeFiles3.Nodes.Add(SelectedDrive)
        fill(SelectedDrive)
        TreeFiles3.Nodes(0).Expand()
    End Sub

    Private Sub Treefiles3_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeFiles3.AfterSelect
        ListBox2.Items.Clear()
        TextBox3.Text = e.Node.FullPath
        Dim objArray As New ArrayList

        Dim allfiles() As String

        Try
            ' Video files are collected per extension in pattern order, as with audio.
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.wmv")
            objArray.AddRange(allfiles)

            allfiles = Directory.GetFiles(e.Node.FullPath, "*.wm")
            objArray.AddRange(allfiles)

            allfiles = Directory.GetFiles(e.Node.FullPath, "*.avi")
            objArray.AddRange(allfiles)
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.ivf")
            objArray.AddRange(allfiles)
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.mov")
            objArray.AddRange(allfiles)
            allfiles = Directory.GetFiles(e.Node.FullPath, "*.mp4")
            objArray.AddRange(allfiles)
        Catch ex As UnauthorizedAccessException
        Catch ex As IOException
            ' As with pictures, such a folder lists no files.
        End Try


        filenames3 = CType(objArray.ToArray(GetType(String)), String())

        ' Rebuilt on every selection, like Playlist for audio.
        Playlist2 = Me.AxWindowsMediaPlayer4.newPlaylist("media", "")


        nooffiles3 = filenames3.Length
        If nooffiles3 > 0 Then

            For j As Integer = 0 To UBound(filenames3)
                Playlist2.appendItem(Me.AxWindowsMediaPlayer4.newMedia(filenames3(j)))
                Dim fullpath As String = CType(filenames3(j), String)

                Dim sRev, Filename As String
                sRev = StrReverse(fullpath)
                ' Same name extraction as in Treefiles2_AfterSelect: the text after the last
                ' separator.
                Filename = fullpath.Substring(Len(fullpath) - sRev.IndexOf(Path.DirectorySeparatorChar))
                ListBox2.Items.Add(Filename)
            Next


            ' The audio player is stopped so only the video player plays.
            AxWindowsMediaPlayer3.Ctlcontrols.stop()
            AxWindowsMediaPlayer4.currentPlaylist = Playlist2
        End If


    End Sub
    ''' <summary>
    ''' Set by Treefiles3_AfterSelect and read by ListBox2_SelectedIndexChanged.
    ''' </summary>
    Dim Playlist2 As WMPLib.IWMPPlaylist = Nothing

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedIndex < 0 Then Return
        AxWindowsMediaPlayer3.Ctlcontrols.stop()
        ' ListBox2 and Playlist2 share one order, so the selected index picks the matching video.
        AxWindowsMediaPlayer4.Ctlcontrols.playItem(Playlist2.Item(ListBox2.SelectedIndex))
    End Sub
    Private Sub Treefiles3_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeFiles3.BeforeExpand
        If e.Node.Nodes(0).Text = "*" Then
            TreeFiles3.BeginUpdate()
            e.Node.Nodes.Clear()
            fill(e.Node)
            TreeFiles3.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' One file array per tree. After each folder selection, the matching nooffiles field equals
    ''' the array's length.
    ''' </summary>
    Dim filenames1() As String
    Dim filenames2() As String
    Dim filenames3() As String
    Dim nooffiles1 As Integer
    Dim nooffiles2 As Integer
    Dim nooffiles3 As Integer

    ''' <summary>
    ''' i is the current picture's index into filenames1, between 0 and nooffiles1 - 1 whenever
    ''' pictures are loaded.
    ''' </summary>
    Dim i As Integer, j As Integer


End Class

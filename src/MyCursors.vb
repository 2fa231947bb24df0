' Lists the .cur and .ico files in the MyCursors folder under the startup path, previews the
' selected one, and hands the chosen file name back through NewCursor. The caller reads NewCursor
' after the form closes. OK stores the selection and, when the checkbox is ticked, also writes it
' to CursorCookie.dat. Cancel closes without touching the stored name.
Imports System.IO

Public Class MyCursors
    ''' <summary>
    ''' Holds the chosen file name, not a full path. The caller's setter or OK can set it.
    ''' </summary>
    Dim Ichar As String
    Public Property NewCursor() As String
        Get
            Return Ichar
        End Get
        Set(ByVal Value As String)
            Ichar = Value
        End Set
    End Property

    Private Sub MyCursors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")
        Dim strFile As String
        Dim i As Integer
        Dim ext As String
        Dim dirFolder = Application.StartupPath
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
        For Each strImage As String In Directory.GetFiles(dirFolder + "\MyCursors", "*.*")
            ' The extension is taken after the last dot, so "C:\app\MyCursors\arrow.cur" gives
            ' "CUR". A name with no dot gives -1, and the whole path is compared instead.
            i = strImage.LastIndexOf(".")
            ext = strImage.Substring(i + 1)
            ext = UCase(ext)
            If ext = "CUR" Or ext = "ICO" Then
                ' Mono names the file "...\MyCursors/x.cur", so either separator ends the folder.
                i = strImage.LastIndexOfAny("\/".ToCharArray())
                strFile = strImage.Substring(i + 1)
                Me.ListBox1.Items.Add(strFile)
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedItem is Nothing when no row is selected, so the name is cleared.
        Ichar = ListBox1.SelectedItem
        If CheckBox1.Checked = True Then
            ' File.OpenWrite does not truncate, so deleting first keeps a shorter name from
            ' leaving old bytes behind. On the new file the seek to the end lands at zero.
            IO.File.Delete(Application.StartupPath + "\System Files\CursorCookie.dat")
            Dim outFile As IO.StreamWriter
            Try
                outFile = New IO.StreamWriter(IO.File.OpenWrite(Application.StartupPath + "\System Files\CursorCookie.dat"))
                outFile.BaseStream.Seek(0, IO.SeekOrigin.End)
                outFile.WriteLine(Ichar)
                outFile.Flush()
                outFile.Close()

            Catch ex As Exception
                MessageBox.Show("Error in update the setting", "Application Settings")
                ' Leaves the form open on a write failure. The name above is already updated.
                Exit Sub
            End Try
        End If

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Builds the path from the listed name; a selection change to no item leaves Text empty.
        ' Image.FromFile can't read a .cur, so the cursor draws itself into the preview.
        PictureBox1.Image = New Bitmap(32, 32)
        ' The path is the folder plus the listed name.
        Dim preview As New Cursor(Application.StartupPath + "\MyCursors\" + Me.ListBox1.Text)
        preview.Draw(Graphics.FromImage(PictureBox1.Image), New Rectangle(0, 0, 32, 32))
    End Sub
End Class

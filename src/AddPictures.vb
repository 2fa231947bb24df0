''' <summary>
''' Dialog for choosing an image file and naming it: the file chooser fills the two text boxes, and
''' OK copies the full path and the edited name, with the original last four characters added back,
''' into NewFileName and NewPicName for the caller to read after the dialog closes. If the dialog is
''' cancelled, those properties keep their earlier values.
''' </summary>
Public Class AddPictures
    Dim Filename As String
    Dim PicName As String
    Dim tFileName As String
    Dim tPicname As String

    Public Property NewFileName() As String
        Get
            Return tFileName
        End Get
        Set(ByVal value As String)
            tFileName = value
        End Set
    End Property
    Public Property NewPicName() As String
        Get
            Return tPicname
        End Get
        Set(ByVal value As String)
            tPicname = value
        End Set
    End Property
    Private Sub ButtonPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPic.Click
        OpenFileDialog1.Filter = "All Image Files|*.bmp;*.gif;*.jpg;*.ico;*.emf;*.wmf;*.png"
        OpenFileDialog1.Title = "Select picture"
        If OpenFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            Filename = OpenFileDialog1.FileName
            PicName = Filename
            ' With no backslash or slash (Linux's separator) this is -1, so the whole name is kept.
            Dim i As Integer = PicName.LastIndexOfAny("\/".ToCharArray())
            PicName = PicName.Substring(i + 1)
            TextBox1.Text = PicName
            ' Drops the last four characters, meant as a dot plus three-letter extension, so
            ' "photo.jpg" becomes "photo" in the editable box.
            PicName = PicName.Substring(0, PicName.Length - 4)
            TextBox2.Text = PicName
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Filename stays Nothing until a file is chosen, and setting DialogResult to None keeps
        ' the dialog from closing.
        If Filename = Nothing Or TextBox2.Text = Nothing Then
            MessageBox.Show("Incomplete picture values")
            Me.DialogResult = System.Windows.Forms.DialogResult.None
        Else
            tFileName = Filename
            ' Re-attaches the extension from the displayed file name, so base "beach" with
            ' "photo.jpg" gives "beach.jpg".
            tPicname = TextBox2.Text & TextBox1.Text.Substring(TextBox1.Text.Length - 4, 4)
            Me.Close()
        End If
    End Sub

    Private Sub AddPictures_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub
End Class

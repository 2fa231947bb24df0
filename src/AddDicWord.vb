Imports System.IO

''' <summary>
''' Adds one word with its meaning and picture to the picture dictionary's XML file. The picture
''' is copied into System Files under the word's name. NewPicName is the new word, which the
''' caller selects.
''' </summary>
Public Class AddDicWord
    Dim Filename As String
    Dim tPicname As String

    Public Property NewPicName() As String
        Get
            Return tPicname
        End Get
        Set(ByVal value As String)
            tPicname = value
        End Set
    End Property

    Private Sub AddDicWord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub

    Private Sub ButtonPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPic.Click
        OpenFileDialog1.Filter = "All Image Files|*.bmp;*.gif;*.jpg;*.ico;*.emf;*.wmf;*.png"
        OpenFileDialog1.Title = "Select picture"
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Filename = OpenFileDialog1.FileName
            PictureBox1.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(Filename)))
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Or Filename = Nothing Then
            MessageBox.Show("Incomplete word values")
            Exit Sub
        End If
        ' "cat.png" for the word "Kitten" is kept as "Kitten.png".
        Dim PicName As String = TextBox1.Text & Path.GetExtension(Filename)
        File.Copy(Filename, Application.StartupPath & "\System Files\" & PicName, True)
        XML_data.Word.Add(TextBox1.Text)
        XML_data.Meaning.Add(TextBox2.Text)
        XML_data.Picture.Add(PicName)
        XML_data.Write_XML(XML_data.Word, XML_data.Meaning, XML_data.Picture)
        tPicname = TextBox1.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

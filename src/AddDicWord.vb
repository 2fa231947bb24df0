Imports System.IO

''' <summary>
''' Adds one word with its meaning and picture to the picture dictionary's XML file, through the
''' same dialog as AddPicWord. The picture is copied into System Files under the word's name.
''' NewPicName is the new word, which the caller selects.
''' </summary>
Public Class AddDicWord
    Inherits AddPicWord
    Dim tPicname As String

    Public Property NewPicName() As String
        Get
            Return tPicname
        End Get
        Set(ByVal value As String)
            tPicname = value
        End Set
    End Property

    Protected Overrides Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Or PicFile = Nothing Then
            MessageBox.Show("Incomplete word values")
            Exit Sub
        End If
        ' "cat.png" for the word "Kitten" is kept as "Kitten.png".
        Dim PicName As String = TextBox1.Text & Path.GetExtension(PicFile)
        File.Copy(PicFile, Application.StartupPath & "\System Files\" & PicName, True)
        XML_data.Word.Add(TextBox1.Text)
        XML_data.Meaning.Add(TextBox2.Text)
        XML_data.Picture.Add(PicName)
        XML_data.Write_XML(XML_data.Word, XML_data.Meaning, XML_data.Picture)
        tPicname = TextBox1.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

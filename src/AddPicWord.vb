Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.IO

''' <summary>
''' Adds one word with its meaning and picture to the Dictionary table of the visual dictionary.
''' OK closes the dialog only when the row is saved. AddDicWord is the same dialog for the XML
''' picture dictionary.
''' </summary>
Public Class AddPicWord
    Dim ConnString As String = "Provider=Microsoft.Jet.Oledb.4.0;Data Source=" & ApplicationDeployment.CurrentDeployment.DataDirectory & "\Ostrich.mdb"
    Dim CONNECTION As New OleDbConnection(ConnString)
    Dim PicBytes As Byte()
    Protected PicFile As String

    Private Sub AddPicWord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub

    Private Sub ButtonPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPic.Click
        OpenFileDialog1.Filter = "All Image Files|*.bmp;*.gif;*.jpg;*.ico;*.emf;*.wmf;*.png"
        OpenFileDialog1.Title = "Select picture"
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' The file's own bytes are stored, so the picture keeps its format.
            PicFile = OpenFileDialog1.FileName
            PicBytes = File.ReadAllBytes(PicFile)
            PictureBox1.Image = Image.FromStream(New MemoryStream(PicBytes))
        End If
    End Sub

    Protected Overridable Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Or PicBytes Is Nothing Then
            MessageBox.Show("Incomplete word values")
            Exit Sub
        End If
        Dim CMD As New OleDbCommand("INSERT INTO Dictionary(DicWord, DicMeaning, DicPicture) VALUES(@DicWord, @DicMeaning, @DicPicture)", CONNECTION)
        ' OleDb binds parameters by position, in the order of the placeholders.
        With CMD.Parameters
            .Add(New OleDbParameter("@DicWord", OleDbType.Variant, 250)).Value = TextBox1.Text
            .Add(New OleDbParameter("@DicMeaning", OleDbType.Variant, 2000)).Value = TextBox2.Text
            .Add(New OleDbParameter("@DicPicture", OleDbType.Binary, PicBytes.Length)).Value = PicBytes
        End With
        CONNECTION.Open()
        Try
            CMD.ExecuteNonQuery()
        Finally
            CONNECTION.Close()
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

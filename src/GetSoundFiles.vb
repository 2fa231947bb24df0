''' <summary>
''' Asks for a sound file to play: the user types its path or picks it with the browse button.
''' NewFileName is the full path, Nothing until OK is clicked with a file named.
''' </summary>
Public Class GetSoundFiles
    ' The files the browse button lists; AddAgents and AddCursors list their own.
    Protected FileFilter As String = "Sound Files|*.mp3;*.wav;*.mid;*.wma"
    Public Property NewFileName As String

    Private Sub GetSoundFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub

    Private Sub ButtonFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFile.Click
        OpenFileDialog1.Filter = FileFilter
        If OpenFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("Select a file", Me.Text)
        Else
            NewFileName = TextBox1.Text
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class

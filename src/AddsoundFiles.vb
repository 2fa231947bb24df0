''' <summary>
''' Picks a sound or video file for My Audio or My Video: NewFileName is the chosen file's path and
''' NewPicName the name it is copied under, its own file name.
''' </summary>
Public Class AddsoundFiles
    Public NewFileName As String
    Public NewPicName As String

    Public Function ShowDialog() As DialogResult
        Dim PickFile As New OpenFileDialog
        PickFile.Filter = "Sound and Video Files|*.mp3;*.wav;*.wma;*.mid;*.avi;*.mpg;*.wmv"
        PickFile.Title = "Select sound or video"
        ShowDialog = PickFile.ShowDialog()
        NewFileName = PickFile.FileName
        NewPicName = IO.Path.GetFileName(NewFileName)
    End Function
End Class

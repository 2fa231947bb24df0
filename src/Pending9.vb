' TEMPORARY placeholders so the build compiles; issue 9 replaces this file.
Public Class AddsoundFiles : Inherits Form : Public Property NewFileName As String : Public Property NewPicName As String : End Class
Partial Class OnlineRadio
    Private Sub OnlineRadio_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class

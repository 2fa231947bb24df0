' TEMPORARY placeholders so the build compiles; issue 6 replaces this file.
Public Class AddPicFiles : Inherits AddPictures : End Class
Public Class AddFiles : Inherits AddPictures : End Class
Partial Class ColorPaper
    Private Sub MainPic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub MainPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub MainPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class
Partial Class WorldAround
    Private Sub MainPic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub MainPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub MainPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class
Partial Class MyCanvas
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class
Partial Class PaintBook
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class
Partial Class whiteboard
    Private Sub Mainpic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub Mainpic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class
Partial Class Puzzles
    Private Sub PicClipDisplay() : End Sub
    Private Sub PicBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
    Private Sub PicBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) : End Sub
End Class

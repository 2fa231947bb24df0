Imports System.Runtime.InteropServices

Public Class Wall_Paper
    Dim strpath1 As String
    ''' <summary>
    ''' The Unicode alias passes the path as Unicode text.
    ''' </summary>
    Private Declare Unicode Function SystemParametersInfo Lib "user32" _
    Alias "SystemParametersInfoW" (ByVal uAction As Integer, ByVal uParam As Integer, _
    ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    Private Const SPI_SETDESKWALLPAPER = 20
    ''' <summary>
    ''' Saves the change to the user profile so it persists.
    ''' </summary>
    Private Const SPIF_UPDATEINIFILE = &H1
    Private Sub btn_browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_browse.Click
        wall_open()
    End Sub
    Private Sub btn_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_set.Click
        set_wall()
    End Sub
    Private Sub wall_open()
        Dim oDialog As New OpenFileDialog
        oDialog.Filter = "Image Files (*.bmp, *.gif, *.jpg)|*.bmp;*.gif;*.jpg"
        oDialog.Title = "Select the image to load."
        If oDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' FromFile keeps the chosen file locked while shown.
            Dim oldImage As Image = pb_image.Image
            pb_image.Image = Image.FromFile(oDialog.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
        oDialog.Dispose()
    End Sub
    Private Sub set_wall()
        ' A forward slash: the picture is saved through libgdiplus, which takes no backslash paths.
        Dim path As String = System.Windows.Forms.Application.StartupPath & "/myNewWallpaper.bmp"
        MsgBox(path)

        If pb_image.Image Is Nothing Then Exit Sub

        ' The wallpaper call below reads this file, so it must be saved first; each run overwrites
        ' it.
        pb_image.Image.Save(path, System.Drawing.Imaging.ImageFormat.Bmp)

        ' Change the wallpaper. 
        ' user32 can't be had off Windows: there the call fails and the saved picture stays.
        Try
            SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, path, SPIF_UPDATEINIFILE)
        Catch ex As TypeLoadException
        End Try
    End Sub


End Class

Imports System.IO

Public Class EmptyRecycleBin

    ' This user's recycle bin is the desktop's trash folder: the deleted files are in "files" and
    ' what is known of each (where it came from, when) in "info".
    Dim TrashPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Trash")

    Private Sub EmptyRecycleBin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Count As Integer = 0
        If Directory.Exists(Path.Combine(TrashPath, "files")) Then Count = Directory.GetFileSystemEntries(Path.Combine(TrashPath, "files")).Length
        If Count = 0 Then
            Label1.Text = "The Recycle Bin is empty"
            BtnYes.Enabled = False
        Else
            Label1.Text = "Items in the Recycle Bin: " & Count & ". Do you want to empty it?"
        End If
    End Sub

    Private Sub BtnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        For Each Folder As String In New String() {"files", "info"}
            If Directory.Exists(Path.Combine(TrashPath, Folder)) Then Directory.Delete(Path.Combine(TrashPath, Folder), True)
        Next
        MessageBox.Show("The Recycle Bin is now empty")
        Me.Close()
    End Sub

End Class

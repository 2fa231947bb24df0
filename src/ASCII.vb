''' <summary>
''' On load, fills the list with one row per character code 0 to 255: decimal, character, hex and
''' octal.
''' </summary>
Public Class ASCII

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ct As Integer
        For ct = 0 To 255
            ListView1.Items.Add(CStr(ct))
            ' Items(ct) reaches the row just added, since rows are added in code order from index
            ' zero.
            ListView1.Items(ct).SubItems.Add(CStr(Chr(ct)))
            ListView1.Items(ct).SubItems.Add(Hex(ct))
            ListView1.Items(ct).SubItems.Add(Oct(ct))
        Next
    End Sub

End Class

''' <summary>
''' Adds one friend's birthday to the birthday list's XML file, the date written as the list shows
''' it (DD/MM/YY).
''' </summary>
Public Class AddNewDate

    Private Sub AddNewDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBox1.Text = Nothing Then
            MessageBox.Show("Incomplete birthday values")
            Exit Sub
        End If
        XML_data.BDName.Add(TextBox1.Text)
        XML_data.BDDate.Add(DateTimePicker1.Value.ToString("dd/MM/yy", Globalization.CultureInfo.InvariantCulture))
        XML_data.Write_Birthday(XML_data.BDName, XML_data.BDDate)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

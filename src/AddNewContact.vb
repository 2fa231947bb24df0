''' <summary>
''' Adds one contact to the address book's XML file.
''' </summary>
Public Class AddNewContact

    Private Sub AddNewContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath & "\System Files\logo.ico")
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Or TextBox3.Text = Nothing Then
            MessageBox.Show("Incomplete contact values")
            Exit Sub
        End If
        ' The three lists stay parallel: the new contact takes the same index in each.
        XML_data.MyName.Add(TextBox1.Text)
        XML_data.Place.Add(TextBox2.Text)
        XML_data.Telephone.Add(TextBox3.Text)
        XML_data.Write_Address(XML_data.MyName, XML_data.Place, XML_data.Telephone)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

Public Class LengthConversion

    Private Sub LengthConversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
    End Sub

    'Uses the calculator's factors: 1.609344 km to a mile and 2.54 cm to an inch
    Private Sub BtnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvert.Click
        If Not IsNumeric(TextBoxFrom.Text) Then
            TextBoxTo.Text = ""
            MessageBox.Show("Enter a length")
            Exit Sub
        End If
        Dim Length As Double = CDbl(TextBoxFrom.Text)
        Select Case ComboBox1.SelectedIndex
            Case 0 'Miles to Kilometers
                TextBoxTo.Text = Length * 1.609344
            Case 1 'Kilometers to Miles
                TextBoxTo.Text = Length / 1.609344
            Case 2 'Inches to Centimeters
                TextBoxTo.Text = Length * 2.54
            Case 3 'Centimeters to Inches
                TextBoxTo.Text = Length / 2.54
        End Select
    End Sub

End Class

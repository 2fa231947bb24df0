''' <summary>
''' Converts temperatures between Celsius and Fahrenheit, each button reading one box and writing
''' the other; when IsNumeric rejects the text, the other box is left as it is and a message is
''' shown.
''' </summary>
Public Class TempCon

    'The calculator's formulas: F = 32 + 9C/5 and C = (F - 32) * 5/9
    Private Sub BtnToFahrenheit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToFahrenheit.Click
        If IsNumeric(TextBoxCelsius.Text) Then
            TextBoxFahrenheit.Text = 32 + (9 * CDbl(TextBoxCelsius.Text) / 5)
        Else
            MessageBox.Show("Enter the temperature in Celsius")
        End If
    End Sub

    Private Sub BtnToCelsius_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToCelsius.Click
        If IsNumeric(TextBoxFahrenheit.Text) Then
            ' For example, 212 F gives (212 - 32) * 5 / 9 = 100 C.
            TextBoxCelsius.Text = (CDbl(TextBoxFahrenheit.Text) - 32) * 5 / 9
        Else
            MessageBox.Show("Enter the temperature in Fahrenheit")
        End If
    End Sub

End Class

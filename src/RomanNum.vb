Public Class RomanNum

    ' The calculator's own conversions (frmCalculator.5.vb) turn numbers and Roman numerals into
    ' each other; the calculator itself is never shown.
    Dim Calc As New frmCalculator

    Private Sub RomanNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets learn Roman numbers")
        Threading.Thread.Sleep(5000)
    End Sub

    Private Sub RomanNum_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        Calc.Dispose()
    End Sub

    'Number to Roman numeral
    Private Sub BtnToRoman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToRoman.Click
        Dim Number As Integer
        If Not Integer.TryParse(TextBoxNum.Text, Number) OrElse Number < 1 OrElse Number > 3999 Then
            MessageBox.Show("Enter a number from 1 to 3999")
        Else
            TextBoxRoman.Text = Calc.GetDecRomanStr(Number)
            CtlAgent.speakAgent(Number & " is " & TextBoxRoman.Text)
        End If
    End Sub

    'Roman numeral to number
    Private Sub BtnToNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnToNumber.Click
        Dim Roman As String = TextBoxRoman.Text.Trim().ToUpper()
        Dim Number As Double
        If Roman <> "" Then Number = Calc.GetRomanDecNum(Roman)
        ' A numeral is right only when its value is above 0 and is written back with the same letters.
        If Roman = "" OrElse Number = 0 OrElse Calc.GetDecRomanStr(Number) <> Roman Then
            MessageBox.Show("Enter a Roman number such as XIV")
        Else
            TextBoxNum.Text = Number
            CtlAgent.speakAgent(Roman & " is " & Number)
        End If
    End Sub
End Class

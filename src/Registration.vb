' Checks a product key against a registration number on a form and, when they match, saves both to
' ProductInfo.dat in the startup folder. The Validating handlers require both text boxes to be
' filled, and they fill BiosNum once the key is entered. bValidateTextBox lets the buy button skip
' those checks.
Imports System.IO
Public Class Registration
    ''' <summary>
    ''' Cleared while the pointer is over buyBTN, so validation does not cancel focus leaving a text
    ''' box for that button.
    ''' </summary>
    Private bValidateTextBox As Boolean = True

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")
    End Sub

    Private Sub RegBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegBTN.Click
        If Prdkey.Text = Nothing Or RegNum.Text = Nothing Then
            MessageBox.Show("Enter all values and click on register")
            Exit Sub
        Else
            ' n2 sums the character codes of the key, n1 sums those of all of BiosNum, and n3 sums
            ' those of its first five characters.
            Dim c As Char, nValue As Long, n1 As Long, n2 As Long, n3 As Long, i As Integer
            For i = 0 To Prdkey.TextLength - 1
                c = Prdkey.Text.Chars(i)
                n2 = n2 + Asc(c)
            Next

            For i = 0 To BiosNum.TextLength - 1
                c = BiosNum.Text.Chars(i)
                n1 = n1 + Asc(c)
            Next

            For i = 0 To 4
                c = BiosNum.Text.Chars(i)
                n3 = n3 + Asc(c)
            Next

            ' For example, n2=300, n1=500 and n3=250 give 150000/250*6895436 = 4137261600, which
            ' RegNum must equal.
            nValue = (n2 * n1) / n3 * 6895436

            If nValue = CDbl(RegNum.Text) Then
                ' The old file is removed first, so the seek to the end writes at the start and
                ' the file holds a single "key,number" line.
                File.Delete(Application.StartupPath + "\ProductInfo.dat")

                Dim srREG As StreamWriter
                Try
                    srREG = New StreamWriter(File.OpenWrite(Application.StartupPath + "\ProductInfo.dat"))
                    srREG.BaseStream.Seek(0, SeekOrigin.End)
                    srREG.WriteLine(Prdkey.Text + "," + RegNum.Text)
                    srREG.Flush()
                    srREG.Close()
                Catch Excp As Exception
                    MessageBox.Show("Error in writing product details", "Registration")
                    Exit Sub
                End Try

                MessageBox.Show("Product is registered. Restart  computer", "Registration")
                Me.Close()
            Else
                MessageBox.Show("Failed to register the product. Enter all details properly and register again. Please contact Contoso Software for support", "Registration")
            End If
        End If

    End Sub

    Private Sub Prdkey_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Prdkey.Validating
        If bValidateTextBox = False Then Exit Sub
        If Prdkey.Text.Length = 0 Then
            MessageBox.Show("Enter Valid Product Key")
            e.Cancel = True
        End If
        ' This runs even when the key is empty, refreshing BiosNum before registration reads it.
        BiosNum.Text = MyFunctions.GenUserID().ToString()

    End Sub

    Private Sub RegNum_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RegNum.Validating
        If bValidateTextBox = False Then Exit Sub
        If RegNum.Text.Length = 0 Then
            MessageBox.Show("Enter Valid Registration Number")
            e.Cancel = True
        End If
    End Sub

    Private Sub buyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buyBTN.Click
        Process.Start("http://www.vendor-site.example/info/evtelor/evtelor.aspx")
    End Sub


    Private Sub buyBTN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles buyBTN.MouseEnter
        bValidateTextBox = False
    End Sub

    Private Sub buyBTN_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles buyBTN.MouseLeave
        bValidateTextBox = True
    End Sub
End Class

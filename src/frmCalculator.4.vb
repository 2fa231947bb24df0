' Handles the calculator form's button presses: typing digits and letters into the display,
' trigonometric and unit conversions, factorial, roots and reciprocals, and the binary operators.
' All the handlers share form-level state. bError freezes most handlers once an error message is
' shown. bEntered decides whether the next key appends to the display or replaces it. bFirstNum,
' dFirstNum, dSecondNum and iCurrentFunction hold a pending operation that CalculateTotal applies.
' iCurrentRadix selects how display text is parsed and written back, and iCurrentDRG selects the
' angle unit. The inverse checkbox switches trig and conversion buttons to their reverse
' direction, and each inverse branch unchecks it again, so inverse lasts for one operation.
Imports System.Math
Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps bInverse in step with the checkbox and relabels the affected buttons. The inverse
    ''' branches of the other handlers set cbInv.Checked to False, which raises this event again, so
    ''' the flag and the labels return to their normal state after one use.
    ''' </summary>
    Private Sub cbInv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbInv.CheckedChanged
        bInverse = cbInv.Checked
        If bInverse Then
            btnSine.Text = "Asn"
            btnCosine.Text = "Acs"
            btnTangent.Text = "Atn"
            btnOunceToGram.Text = "Gm-Oz"
            btnPoundToKilogram.Text = "Kg-Lb"
            btnGallonToLitre.Text = "Ltr-Gal"
            btnMilesToKilometers.Text = "Km-Mi"
            btnInchToCentimeter.Text = "Cm-In"
            btnFarenheightToCelsius.Text = "C-F"
        Else
            btnSine.Text = "Sin"
            btnCosine.Text = "Cos"
            btnTangent.Text = "Tan"
            btnOunceToGram.Text = "Oz-Gm"
            btnPoundToKilogram.Text = "Lb-Kg"
            btnGallonToLitre.Text = "Gal-Ltr"
            btnMilesToKilometers.Text = "Mi-Km"
            btnInchToCentimeter.Text = "In-Cm"
            btnFarenheightToCelsius.Text = "F-C"
        End If
    End Sub

    ''' <summary>
    ''' Puts the value of PI into the display as its default string form and marks the display as
    ''' entered. A digit pressed next is appended to that text rather than starting a new number.
    ''' </summary>
    Private Sub btnPI_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnPI.MouseDown
        If Not bError Then
            bEntered = True
            OutputWindow.Text = PI
        End If
    End Sub

    ''' <summary>
    ''' The letter and digit keys all follow one pattern. While a number is being entered (bEntered
    ''' True), the key's character is appended to the display. Otherwise the display is replaced by
    ''' that character and entry starts. None of these handlers checks iCurrentRadix, so any key is
    ''' accepted in any radix, and the parsing happens later when an operation reads the display.
    ''' </summary>
    Private Sub btnM_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnM.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "M"
            Else
                bEntered = True
                OutputWindow.Text = "M"
            End If
        End If
    End Sub

    Private Sub btnL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnL.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "L"
            Else
                bEntered = True
                OutputWindow.Text = "L"
            End If
        End If
    End Sub

    Private Sub btnX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnX.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "X"
            Else
                bEntered = True
                OutputWindow.Text = "X"
            End If
        End If
    End Sub

    Private Sub btnV_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnV.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "V"
            Else
                bEntered = True
                OutputWindow.Text = "V"
            End If
        End If
    End Sub

    Private Sub btnI_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnI.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "I"
            Else
                bEntered = True
                OutputWindow.Text = "I"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same append-or-replace rule applies to the letters A to F. In hex radix the display text
    ''' is later read with Val and an "&amp;H" prefix.
    ''' </summary>
    Private Sub btnA_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnA.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "A"
            Else
                bEntered = True
                OutputWindow.Text = "A"
            End If
        End If
    End Sub

    Private Sub btnB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnB.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "B"
            Else
                bEntered = True
                OutputWindow.Text = "B"
            End If
        End If
    End Sub

    Private Sub btnC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnC.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "C"
            Else
                bEntered = True
                OutputWindow.Text = "C"
            End If
        End If
    End Sub

    Private Sub btnD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnD.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "D"
            Else
                bEntered = True
                OutputWindow.Text = "D"
            End If
        End If
    End Sub

    Private Sub btnE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnE.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "E"
            Else
                bEntered = True
                OutputWindow.Text = "E"
            End If
        End If
    End Sub

    Private Sub btnF_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnF.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "F"
            Else
                bEntered = True
                OutputWindow.Text = "F"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Digit keys follow the same rule. For example, after an operator has cleared bEntered,
    ''' pressing 9 replaces the display with "9", and pressing 8 then gives "98".
    ''' </summary>
    Private Sub btn9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn9.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "9"
            Else
                bEntered = True
                OutputWindow.Text = "9"
            End If
        End If
    End Sub

    Private Sub btn8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn8.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "8"
            Else
                bEntered = True
                OutputWindow.Text = "8"
            End If
        End If
    End Sub

    Private Sub btn7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn7.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "7"
            Else
                bEntered = True
                OutputWindow.Text = "7"
            End If
        End If
    End Sub

    Private Sub btn6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn6.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "6"
            Else
                bEntered = True
                OutputWindow.Text = "6"
            End If
        End If
    End Sub

    Private Sub btn5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn5.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "5"
            Else
                bEntered = True
                OutputWindow.Text = "5"
            End If
        End If
    End Sub

    Private Sub btn4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn4.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "4"
            Else
                bEntered = True
                OutputWindow.Text = "4"
            End If
        End If
    End Sub

    Private Sub btn3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn3.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "3"
            Else
                bEntered = True
                OutputWindow.Text = "3"
            End If
        End If
    End Sub

    Private Sub btn2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn2.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "2"
            Else
                bEntered = True
                OutputWindow.Text = "2"
            End If
        End If
    End Sub

    Private Sub btn1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn1.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "1"
            Else
                bEntered = True
                OutputWindow.Text = "1"
            End If
        End If
    End Sub

    Private Sub btn0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn0.MouseDown
        If Not bError Then
            If bEntered Then
                OutputWindow.Text += "0"
            Else
                bEntered = True
                OutputWindow.Text = "0"
            End If
        End If
    End Sub

    Private Sub btnDecimal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDecimal.MouseDown
        If Not bError Then
            ' Only one point is allowed per number, and a second press beeps. Like a digit, the
            ' point starts a new number when none is being entered.
            If Not bEntered Then
                bEntered = True
                OutputWindow.Text = "0."
            ElseIf OutputWindow.Text.Contains(".") = False Then
                OutputWindow.Text += "."
            Else
                Beep()
            End If
        End If
    End Sub

    ''' <summary>
    ''' In normal mode, takes the sine of the display in the current angle unit. In inverse mode,
    ''' takes the arcsine and converts the radian result into that unit. The display text is
    ''' converted implicitly to Double, so this path expects decimal text.
    ''' </summary>
    Private Sub btnSine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSine.MouseDown
        If Not bError Then
            If bInverse Then
                ' Math.Asin returns NaN for input outside -1 to 1, and that NaN is then written to
                ' the display as text.
                Dim dRes As Double = Asin(OutputWindow.Text)
                ' iCurrentDRG 1 means degrees, 2 means radians and 3 means grads. For example,
                ' Asin(1) is PI/2, which shows as 90 in degrees, 1.5707963... in radians, or 90 *
                ' 10 / 9 = 100 in grads.
                Select Case iCurrentDRG
                    Case 1
                        OutputWindow.Text = dRes * 180 / PI
                    Case 2
                        OutputWindow.Text = dRes
                    Case 3
                        Dim dTemp As Double = dRes * 180 / PI
                        OutputWindow.Text = dTemp * 10 / 9
                End Select
                ' Unchecking here fires cbInv_CheckedChanged, which clears bInverse and restores
                ' the normal labels.
                cbInv.Checked = False
            Else
                Dim dRes As Double
                Select Case iCurrentDRG
                    Case 1
                        dRes = Sin(OutputWindow.Text * PI / 180)
                    Case 2
                        dRes = Sin(OutputWindow.Text)
                    Case 3
                        ' Grads are first turned into degrees (9/10 of a degree each) and then
                        ' into radians. For example, 100 grads becomes 90 degrees, then PI/2, and
                        ' the sine is 1.
                        Dim dTemp As Double = OutputWindow.Text * 9 / 10
                        dRes = Sin(dTemp * PI / 180)
                End Select
                OutputWindow.Text = dRes
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same unit scheme as the sine handler, with Acos and Cos. For example, 60 in degree
    ''' mode gives 0.5 (to within rounding), and inverse 0.5 in degree mode gives 60.
    ''' </summary>
    Private Sub btnCosine_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCosine.MouseDown
        If Not bError Then
            If bInverse Then
                Dim dRes As Double = Acos(OutputWindow.Text)
                Select Case iCurrentDRG
                    Case 1
                        OutputWindow.Text = dRes * 180 / PI
                    Case 2
                        OutputWindow.Text = dRes
                    Case 3
                        Dim dTemp As Double = dRes * 180 / PI
                        OutputWindow.Text = dTemp * 10 / 9
                End Select
                cbInv.Checked = False
            Else
                Dim dRes As Double
                Select Case iCurrentDRG
                    Case 1
                        dRes = Cos(OutputWindow.Text * PI / 180)
                    Case 2
                        dRes = Cos(OutputWindow.Text)
                    Case 3
                        Dim dTemp As Double = OutputWindow.Text * 9 / 10
                        dRes = Cos(dTemp * PI / 180)
                End Select
                OutputWindow.Text = dRes
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same unit scheme with Atan and Tan. Atan accepts any real input and returns a value
    ''' between -PI/2 and PI/2 radians. For example, Tan of 45 in degree mode is about 1.
    ''' </summary>
    Private Sub btnTangent_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnTangent.MouseDown
        If Not bError Then
            If bInverse Then
                Dim dRes As Double = Atan(OutputWindow.Text)
                Select Case iCurrentDRG
                    Case 1
                        OutputWindow.Text = dRes * 180 / PI
                    Case 2
                        OutputWindow.Text = dRes
                    Case 3
                        Dim dTemp As Double = dRes * 180 / PI
                        OutputWindow.Text = dTemp * 10 / 9
                End Select
                cbInv.Checked = False
            Else
                Dim dRes As Double
                Select Case iCurrentDRG
                    Case 1
                        dRes = Tan(OutputWindow.Text * PI / 180)
                    Case 2
                        dRes = Tan(OutputWindow.Text)
                    Case 3
                        Dim dTemp As Double = OutputWindow.Text * 9 / 10
                        dRes = Tan(dTemp * PI / 180)
                End Select
                OutputWindow.Text = dRes
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts ounces to grams by multiplying by 28.34952313, and grams to ounces by dividing in
    ''' inverse mode. For example, 2 ounces gives 56.69904626 grams. The local names are swapped
    ''' between the two branches but hold the same roles.
    ''' </summary>
    Private Sub btnOunceToGram_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOunceToGram.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If bInverse Then
                dVal = OutputWindow.Text
                dRes = dVal / 28.34952313
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dRes = OutputWindow.Text
                dVal = dRes * 28.34952313
                OutputWindow.Text = dVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes a factorial in the current radix. The display is parsed into a Double, multiplied
    ''' down in a loop, and written back in the same radix.
    ''' </summary>
    Private Sub btnFactorial_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFactorial.MouseDown
        If Not bError Then
            Dim i As Double, dCurrNum As Double
            ' iCurrentRadix 1 reads the display through GetRomanDecNum, 2 with a hex "&H" prefix,
            ' 3 as plain decimal text, 4 with an octal "&O" prefix, and 5 through GetBinDecNum.
            Select Case iCurrentRadix
                Case 1
                    dCurrNum = GetRomanDecNum(OutputWindow.Text)
                Case 2
                    dCurrNum = Val("&H" & OutputWindow.Text & "&")
                Case 3
                    dCurrNum = OutputWindow.Text
                Case 4
                    dCurrNum = Val("&O" & OutputWindow.Text & "&")
                Case 5
                    dCurrNum = GetBinDecNum(OutputWindow.Text)
            End Select
            ' Multiplies by n-1, n-2 and so on down to 1. For 5 this is 5*4*3*2*1 = 120, and 0! is 1.
            If dCurrNum = 0 Then dCurrNum = 1
            ' The loop runs only while i is at least 1. Inputs of 1 or below (after the zero case)
            ' therefore come back unchanged: 1 stays 1 and -3 stays -3. A fraction steps down by
            ' whole numbers, so 2.5 gives 2.5 * 1.5 = 3.75.
            For i = dCurrNum - 1 To 1 Step -1
                dCurrNum = dCurrNum * i
                ' A Double overflows to infinity past about 1.8e308, so 171 and anything larger
                ' ends here. The handler then shows the message in red and sets bError, which
                ' blocks the guarded handlers.
                If Double.IsInfinity(dCurrNum) Then
                    If Double.IsPositiveInfinity(dCurrNum) Then
                        OutputWindow.Text = "ERROR - Overflow"
                    Else
                        OutputWindow.Text = "ERROR - Underflow"
                    End If
                    OutputWindow.ForeColor = Color.Red
                    bError = True
                    Exit Sub
                End If
            Next
            ' Writes the product back in the radix it was read from, so a hex input produces hex
            ' output.
            Select Case iCurrentRadix
                Case 1
                    OutputWindow.Text = GetDecRomanStr(dCurrNum)
                Case 2
                    OutputWindow.Text = GetDecHexStr(dCurrNum)
                Case 3
                    OutputWindow.Text = dCurrNum
                Case 4
                    OutputWindow.Text = GetDecOctStr(dCurrNum)
                Case 5
                    OutputWindow.Text = GetDecBinStr(dCurrNum)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Parses the display in the current radix, rejects negatives, and writes the square root back
    ''' in the same radix.
    ''' </summary>
    Private Sub btnSquareRoot_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSquareRoot.MouseDown
        If Not bError Then
            Dim dNumber As Double
            Select Case iCurrentRadix
                Case 1
                    dNumber = GetRomanDecNum(OutputWindow.Text)
                Case 2
                    dNumber = Val("&H" & OutputWindow.Text & "&")
                Case 3
                    dNumber = OutputWindow.Text
                Case 4
                    dNumber = Val("&O" & OutputWindow.Text & "&")
                Case 5
                    dNumber = GetBinDecNum(OutputWindow.Text)
            End Select
            ' A negative input is not passed to Sqrt at all. Instead the handler shows an error
            ' message in red and sets bError.
            If dNumber < 0 Then
                OutputWindow.Text = "ERROR - Square Root of Negative"
                OutputWindow.ForeColor = Color.Red
                bError = True
            Else
                Select Case iCurrentRadix
                    Case 1
                        OutputWindow.Text = GetDecRomanStr(Sqrt(dNumber))
                    Case 2
                        OutputWindow.Text = GetDecHexStr(Sqrt(dNumber))
                    Case 3
                        OutputWindow.Text = Sqrt(dNumber)
                    Case 4
                        OutputWindow.Text = GetDecOctStr(Sqrt(dNumber))
                    Case 5
                        OutputWindow.Text = GetDecBinStr(Sqrt(dNumber))
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the display with its reciprocal. For example, 4 becomes 0.25. The display is read
    ''' as decimal text whatever the radix.
    ''' </summary>
    Private Sub btnInverse_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnInverse.MouseDown
        If Not bError Then
            Dim dRes As Double = 1 / OutputWindow.Text
            ' Dividing by a Double zero gives infinity rather than throwing. A display of "0"
            ' therefore ends in the divide-by-zero error state.
            If Double.IsInfinity(dRes) Then
                OutputWindow.Text = "ERROR - Divide by Zero"
                OutputWindow.ForeColor = Color.Red
                bError = True
            Else
                OutputWindow.Text = dRes
                ' With no operation pending, the reciprocal is also kept as the first operand.
                If iCurrentFunction = 1 Then dFirstNum = OutputWindow.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts pounds to kilograms by dividing by 2.204623, and kilograms to pounds by multiplying
    ''' in inverse mode. For example, 10 pounds gives about 4.5359 kg, and 1 kg gives 2.204623
    ''' pounds.
    ''' </summary>
    Private Sub btnPoundToKilogram_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPoundToKilogram.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If bInverse Then
                dVal = OutputWindow.Text
                dRes = dVal * 2.204623
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dRes = OutputWindow.Text
                dVal = dRes / 2.204623
                OutputWindow.Text = dVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Squares the display by reusing the power key and then finishing the operation at once with
    ''' exponent 2.
    ''' </summary>
    Private Sub btnSquare_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSquare.MouseDown
        If Not bError Then
            ' If a number was just entered and nothing is pending, this call stores it in
            ' dFirstNum with operation code 6. If bEntered is False, the call does nothing and
            ' dFirstNum keeps whatever it held before.
            btnPower_MouseDown(sender, e)
            dSecondNum = 2
            ' CalculateTotal's Boolean result is stored directly as the error flag, so True from
            ' it leaves the form in the error state.
            bError = CalculateTotal(dFirstNum, dSecondNum, 6)
            If Not bError Then
                ' On success, the display is read back as the new first operand. iCurrentFunction
                ' 1 marks that no operation is pending, and clearing bEntered makes the next digit
                ' start a new number. For example, with 5 showing, the power call stores 5 and
                ' then CalculateTotal(5, 2, 6) runs.
                dFirstNum = OutputWindow.Text
                bFirstNum = True
                bEntered = False
                iCurrentFunction = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as squaring, but passes 3 as the exponent to CalculateTotal with
    ''' operation code 6.
    ''' </summary>
    Private Sub btnCube_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCube.MouseDown
        If Not bError Then
            btnPower_MouseDown(sender, e)
            dSecondNum = 3
            bError = CalculateTotal(dFirstNum, dSecondNum, 6)
            If Not bError Then
                dFirstNum = OutputWindow.Text
                bFirstNum = True
                bEntered = False
                iCurrentFunction = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts gallons to litres by multiplying by 3.785412, and litres to gallons by dividing in
    ''' inverse mode. For example, 2 gallons gives 7.570824 litres. It reads cbInv.Checked directly,
    ''' which matches bInverse because the checkbox handler copies it.
    ''' </summary>
    Private Sub btnGallonToLitre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGallonToLitre.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If cbInv.Checked Then
                dVal = OutputWindow.Text
                dRes = dVal / 3.785412
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dVal = OutputWindow.Text
                dRes = dVal * 3.785412
                OutputWindow.Text = dRes
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts miles to kilometres by multiplying by 1.609344, and divides in inverse mode. For
    ''' example, 5 miles gives 8.04672 km.
    ''' </summary>
    Private Sub btnMilesToKilometers_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMilesToKilometers.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If cbInv.Checked Then
                dVal = OutputWindow.Text
                dRes = dVal / 1.609344
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dRes = OutputWindow.Text
                dVal = dRes * 1.609344
                OutputWindow.Text = dVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts inches to centimetres by multiplying by 2.54, and divides in inverse mode. For
    ''' example, 10 inches gives 25.4 cm, and 254 cm gives 100 inches.
    ''' </summary>
    Private Sub btnInchToCentimeter_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnInchToCentimeter.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If cbInv.Checked Then
                dVal = OutputWindow.Text
                dRes = dVal / 2.54
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dRes = OutputWindow.Text
                dVal = dRes * 2.54
                OutputWindow.Text = dVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts Fahrenheit to Celsius with (F - 32) * 5 / 9, and the reverse with 32 + 9C/5 in
    ''' inverse mode. For example, 212 gives 100, and 100 in inverse mode gives 212.
    ''' </summary>
    Private Sub btnFarenheightToCelsius_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFarenheightToCelsius.MouseDown
        If Not bError Then
            Dim dVal As Double, dRes As Double
            If cbInv.Checked Then
                dVal = OutputWindow.Text
                dRes = 32 + (9 * dVal / 5)
                OutputWindow.Text = dRes
                cbInv.Checked = False
            Else
                dRes = OutputWindow.Text
                dVal = (dRes - 32) * 5 / 9
                OutputWindow.Text = dVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears only a number that is still being typed. If the display holds a result (bEntered
    ''' False), nothing happens. Setting the display to "0." with bEntered False means the next key
    ''' replaces it.
    ''' </summary>
    Private Sub btnClearEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEntry.Click
        If Not bError Then
            If bEntered Then
                ' With no first operand stored, clearing the entry also resets the operation code
                ' to 1, so nothing is left pending.
                If Not bFirstNum Then
                    bEntered = False
                    bFirstNum = False
                    OutputWindow.Text = "0."
                    iCurrentFunction = 1
                Else
                    ' When a first operand is stored, only the current entry is discarded.
                    ' dFirstNum and the pending operation code stay, so typing a new number and
                    ' pressing an operator still completes the calculation.
                    bEntered = False
                    OutputWindow.Text = "0."
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the last character of a number being entered. Results (bEntered False) are left
    ''' alone.
    ''' </summary>
    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        If Not bError Then
            If bEntered Then
                Dim sTempString As String = OutputWindow.Text
                If Len(sTempString) > 1 Then
                    OutputWindow.Text = sTempString.Substring(0, sTempString.Length - 1)
                Else
                    ' The last remaining character becomes "0" while bEntered stays True. A digit
                    ' pressed next is appended, so pressing 5 then shows "05".
                    OutputWindow.Text = "0"
                End If
            End If
        End If
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        With My.Application.Info
            MessageBox.Show(.Title & " " & .Version.ToString() & vbCrLf & .Copyright & vbCrLf & .Description, "About " & .ProductName)
        End With
    End Sub

    ''' <summary>
    ''' All four arithmetic operators share one scheme. The first press parses the display in the
    ''' current radix into dFirstNum and records the operation code (3 for divide). A later press,
    ''' after a new number has been entered, parses the display into dSecondNum, lets CalculateTotal
    ''' apply the operation still pending, and then records this operator as the next pending one.
    ''' </summary>
    Private Sub btnDivide_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDivide.MouseDown
        ' Acting only when bEntered is True means a second operator press before any new digit is
        ' ignored. The operation recorded earlier therefore stays pending.
        If bEntered Then
            If bFirstNum Then
                Select Case iCurrentRadix
                    Case 1
                        dSecondNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dSecondNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dSecondNum = OutputWindow.Text
                    Case 4
                        dSecondNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dSecondNum = GetBinDecNum(OutputWindow.Text)
                End Select
                ' The pending code is used rather than 3. For example, 6 + 2 / runs CalculateTotal
                ' with code 4 before division becomes the pending operation.
                CalculateTotal(dFirstNum, dSecondNum, iCurrentFunction)
                iCurrentFunction = 3
                bEntered = False
            Else
                bFirstNum = True
                iCurrentFunction = 3
                Select Case iCurrentRadix
                    Case 1
                        dFirstNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dFirstNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dFirstNum = OutputWindow.Text
                    Case 4
                        dFirstNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dFirstNum = GetBinDecNum(OutputWindow.Text)
                End Select
                bEntered = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Multiply follows the divide scheme with operation code 2.
    ''' </summary>
    Private Sub btnMultiply_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMultiply.MouseDown
        If bEntered Then
            If bFirstNum Then
                Select Case iCurrentRadix
                    Case 1
                        dSecondNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dSecondNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dSecondNum = OutputWindow.Text
                    Case 4
                        dSecondNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dSecondNum = GetBinDecNum(OutputWindow.Text)
                End Select
                CalculateTotal(dFirstNum, dSecondNum, iCurrentFunction)
                iCurrentFunction = 2
                bEntered = False
            Else
                bFirstNum = True
                iCurrentFunction = 2
                Select Case iCurrentRadix
                    Case 1
                        dFirstNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dFirstNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dFirstNum = OutputWindow.Text
                    Case 4
                        dFirstNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dFirstNum = GetBinDecNum(OutputWindow.Text)
                End Select
                bEntered = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Minus follows the divide scheme with operation code 5.
    ''' </summary>
    Private Sub btnMinus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinus.MouseDown
        If bEntered Then
            If bFirstNum Then
                Select Case iCurrentRadix
                    Case 1
                        dSecondNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dSecondNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dSecondNum = OutputWindow.Text
                    Case 4
                        dSecondNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dSecondNum = GetBinDecNum(OutputWindow.Text)
                End Select
                CalculateTotal(dFirstNum, dSecondNum, iCurrentFunction)
                iCurrentFunction = 5
                bEntered = False
            Else
                bFirstNum = True
                iCurrentFunction = 5
                Select Case iCurrentRadix
                    Case 1
                        dFirstNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dFirstNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dFirstNum = OutputWindow.Text
                    Case 4
                        dFirstNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dFirstNum = GetBinDecNum(OutputWindow.Text)
                End Select
                bEntered = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plus follows the divide scheme with operation code 4. For example, in 2 + 3 +, the first
    ''' press stores 2 and code 4. Typing 3 replaces the display because bEntered was cleared. The
    ''' second press calls CalculateTotal(2, 3, 4).
    ''' </summary>
    Private Sub btnPlus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPlus.MouseDown
        If bEntered Then
            If bFirstNum Then
                Select Case iCurrentRadix
                    Case 1
                        dSecondNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dSecondNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dSecondNum = OutputWindow.Text
                    Case 4
                        dSecondNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dSecondNum = GetBinDecNum(OutputWindow.Text)
                End Select
                CalculateTotal(dFirstNum, dSecondNum, iCurrentFunction)
                iCurrentFunction = 4
                bEntered = False
            Else
                bFirstNum = True
                iCurrentFunction = 4
                Select Case iCurrentRadix
                    Case 1
                        dFirstNum = GetRomanDecNum(OutputWindow.Text)
                    Case 2
                        dFirstNum = Val("&H" & OutputWindow.Text & "&")
                    Case 3
                        dFirstNum = OutputWindow.Text
                    Case 4
                        dFirstNum = Val("&O" & OutputWindow.Text & "&")
                    Case 5
                        dFirstNum = GetBinDecNum(OutputWindow.Text)
                End Select
                bEntered = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first press stores the display as the base and records code 6. A later press after a new
    ''' entry raises dFirstNum to the displayed number directly and keeps the result as the new
    ''' base.
    ''' </summary>
    Private Sub btnPower_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPower.MouseDown
        If bEntered Then
            If bFirstNum Then
                ' Unlike the other operators, this handler reads the display as decimal text
                ' without any radix parsing.
                dSecondNum = OutputWindow.Text
                ' The power is taken here without consulting iCurrentFunction. For example, 2,
                ' Power, 3, Power shows 8 and stores 8 in dFirstNum.
                OutputWindow.Text = dFirstNum ^ dSecondNum
                dFirstNum = OutputWindow.Text
                bEntered = False
            Else
                bFirstNum = True
                iCurrentFunction = 6
                dFirstNum = OutputWindow.Text
                bEntered = False
            End If
        End If
    End Sub

End Class

' Handles the calculator's number-base switch, Clear, Equals, sign, angle and memory keys, and
' converts between Roman numeral, hexadecimal, decimal, octal and binary text and numbers. The
' form fields iCurrentRadix (1 Roman, 2 hex, 3 decimal, 4 octal, 5 binary), dFirstNum,
' iCurrentFunction, bEntered, bFirstNum and bError are shared by all these handlers. A value on
' screen is read from OutputWindow.Text by the parser for the current radix, worked on as a
' number, and written back by the matching GetDec...Str formatter. A base switch converts the
' display before it updates iCurrentRadix, so the old radix must still be stored when the
' conversion runs. The Equals, sign, angle and memory handlers do nothing while bError is set, and
' Clear resets it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmCalculator
	Inherits System.Windows.Forms.Form

	'Roman Numerals
	Private Sub rbRom_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbRom.CheckedChanged
		
		'Convert to Roman Numerals.
		ConvertOutputWindowText(iCurrentRadix, 1)
		' The conversion above must run first, because it reads the old iCurrentRadix to know how
		' to parse the display.
		iCurrentRadix = 1
		' Roman mode turns off the number digits, the letters A, B, E and F, and every function
		' key; C and D stay on because they also serve as Roman letters.
		btnA.Enabled = False
		btnB.Enabled = False
		btnE.Enabled = False
		btnF.Enabled = False
		btn9.Enabled = False
		btn8.Enabled = False
		btn7.Enabled = False
		btn6.Enabled = False
		btn5.Enabled = False
		btn4.Enabled = False
		btn3.Enabled = False
		btn2.Enabled = False
		btn1.Enabled = False
		btn0.Enabled = False
		btnSine.Enabled = False
		btnCosine.Enabled = False
		btnTangent.Enabled = False
		btnOunceToGram.Enabled = False
		btnFactorial.Enabled = False
		btnSquareRoot.Enabled = False
		btnInverse.Enabled = False
		btnPoundToKilogram.Enabled = False
		btnSquare.Enabled = False
		btnCube.Enabled = False
		btnPower.Enabled = False
		btnGallonToLitre.Enabled = False
		btnMilesToKilometers.Enabled = False
		btnInchToCentimeter.Enabled = False
		btnFarenheightToCelsius.Enabled = False
		btnPlusMinus.Enabled = False
		
		' These seven letters are the only ones GetRomanDecNum reads.
		btnC.Enabled = True
		btnD.Enabled = True
		btnM.Enabled = True
		btnL.Enabled = True
		btnX.Enabled = True
		btnV.Enabled = True
		btnI.Enabled = True
	End Sub
	
	'Hexadecimal
	Private Sub rbHex_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHex.CheckedChanged
		ConvertOutputWindowText(iCurrentRadix, 2)
		iCurrentRadix = 2
		' C and D are left out of this list because they are also hex digits and are turned on
		' again below with A to F.
		btnM.Enabled = False
		btnL.Enabled = False
		btnX.Enabled = False
		btnV.Enabled = False
		btnI.Enabled = False
		' Trig, factorial and unit conversions work only in decimal; hex keeps the root, square,
		' cube, power, inverse and sign keys.
		btnSine.Enabled = False
		btnCosine.Enabled = False
		btnTangent.Enabled = False
		btnOunceToGram.Enabled = False
		btnFactorial.Enabled = False
		btnGallonToLitre.Enabled = False
		btnPoundToKilogram.Enabled = False
		btnMilesToKilometers.Enabled = False
		btnInchToCentimeter.Enabled = False
		btnFarenheightToCelsius.Enabled = False
		
		btnA.Enabled = True
		btnB.Enabled = True
		btnC.Enabled = True
		btnD.Enabled = True
		btnE.Enabled = True
		btnF.Enabled = True
		btn9.Enabled = True
		btn8.Enabled = True
		btn7.Enabled = True
		btn6.Enabled = True
		btn5.Enabled = True
		btn4.Enabled = True
		btn3.Enabled = True
		btn2.Enabled = True
		btn1.Enabled = True
		btn0.Enabled = True
		btnSquareRoot.Enabled = True
		btnSquare.Enabled = True
		btnCube.Enabled = True
		btnPower.Enabled = True
		btnInverse.Enabled = True
		btnPlusMinus.Enabled = True
	End Sub
	
	'Decimal
	Private Sub rbDecimal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbDecimal.CheckedChanged
		ConvertOutputWindowText(iCurrentRadix, 3)
		iCurrentRadix = 3
		' Decimal is the one mode that turns on every function key, and it turns off all the
		' letter keys.
		btnA.Enabled = False
		btnB.Enabled = False
		btnC.Enabled = False
		btnD.Enabled = False
		btnE.Enabled = False
		btnF.Enabled = False
		btnM.Enabled = False
		btnL.Enabled = False
		btnX.Enabled = False
		btnV.Enabled = False
		btnI.Enabled = False
		btn9.Enabled = True
		btn8.Enabled = True
		btn7.Enabled = True
		btn6.Enabled = True
		btn5.Enabled = True
		btn4.Enabled = True
		btn3.Enabled = True
		btn2.Enabled = True
		btn1.Enabled = True
		btn0.Enabled = True
		btnSquareRoot.Enabled = True
		btnSquare.Enabled = True
		btnCube.Enabled = True
		btnPower.Enabled = True
		btnInverse.Enabled = True
		btnSine.Enabled = True
		btnCosine.Enabled = True
		btnTangent.Enabled = True
		btnOunceToGram.Enabled = True
		btnFactorial.Enabled = True
		btnGallonToLitre.Enabled = True
		btnPoundToKilogram.Enabled = True
		btnMilesToKilometers.Enabled = True
		btnInchToCentimeter.Enabled = True
		btnFarenheightToCelsius.Enabled = True
		btnPlusMinus.Enabled = True
	End Sub
	
	'Octal
	Private Sub rbOctal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbOctal.CheckedChanged
		ConvertOutputWindowText(iCurrentRadix, 4)
		iCurrentRadix = 4
		' 8 and 9 are off because they are not octal digits; inverse is also off here, unlike in
		' hex.
		btnA.Enabled = False
		btnB.Enabled = False
		btnC.Enabled = False
		btnD.Enabled = False
		btnE.Enabled = False
		btnF.Enabled = False
		btnM.Enabled = False
		btnL.Enabled = False
		btnX.Enabled = False
		btnV.Enabled = False
		btnI.Enabled = False
		btn9.Enabled = False
		btn8.Enabled = False
		btnSine.Enabled = False
		btnCosine.Enabled = False
		btnTangent.Enabled = False
		btnOunceToGram.Enabled = False
		btnFactorial.Enabled = False
		btnGallonToLitre.Enabled = False
		btnPoundToKilogram.Enabled = False
		btnMilesToKilometers.Enabled = False
		btnInchToCentimeter.Enabled = False
		btnFarenheightToCelsius.Enabled = False
		btnInverse.Enabled = False
		
		btn7.Enabled = True
		btn6.Enabled = True
		btn5.Enabled = True
		btn4.Enabled = True
		btn3.Enabled = True
		btn2.Enabled = True
		btn1.Enabled = True
		btn0.Enabled = True
		btnSquareRoot.Enabled = True
		btnSquare.Enabled = True
		btnCube.Enabled = True
		btnPower.Enabled = True
		btnPlusMinus.Enabled = True
	End Sub
	
	'Binary
	Private Sub rbBinary_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbBinary.CheckedChanged
		ConvertOutputWindowText(iCurrentRadix, 5)
		iCurrentRadix = 5
		' Only 0 and 1 stay on among the digit keys, as binary needs no others.
		btnA.Enabled = False
		btnB.Enabled = False
		btnC.Enabled = False
		btnD.Enabled = False
		btnE.Enabled = False
		btnF.Enabled = False
		btnM.Enabled = False
		btnL.Enabled = False
		btnX.Enabled = False
		btnV.Enabled = False
		btnI.Enabled = False
		btn9.Enabled = False
		btn8.Enabled = False
		btn7.Enabled = False
		btn6.Enabled = False
		btn5.Enabled = False
		btn4.Enabled = False
		btn3.Enabled = False
		btn2.Enabled = False
		btnSine.Enabled = False
		btnCosine.Enabled = False
		btnTangent.Enabled = False
		btnOunceToGram.Enabled = False
		btnFactorial.Enabled = False
		btnGallonToLitre.Enabled = False
		btnPoundToKilogram.Enabled = False
		btnMilesToKilometers.Enabled = False
		btnInchToCentimeter.Enabled = False
		btnFarenheightToCelsius.Enabled = False
		btnInverse.Enabled = False
		
		btn1.Enabled = True
		btn0.Enabled = True
		btnSquareRoot.Enabled = True
		btnSquare.Enabled = True
		btnCube.Enabled = True
		btnPower.Enabled = True
		btnPlusMinus.Enabled = True
	End Sub
	
	''' <summary>
	''' Returns the calculator to its start state, clearing the display, the pending operation and
	''' any error lock.
	''' </summary>
	Private Sub btnClear_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnClear.MouseDown
		
		bEntered = False
		bFirstNum = False
		' Decimal mode shows a trailing point and the other modes a plain zero; both forms parse
		' back to 0.
		If iCurrentRadix = 3 Then
			OutputWindow.Text = "0."
		Else
			OutputWindow.Text = "0"
		End If
		' Lime is the normal display colour; CalculateTotal turns it red when it shows an error.
		OutputWindow.ForeColor = System.Drawing.Color.Lime
		' Function 1 has no case in CalculateTotal, so an Equals press right after Clear changes
		' nothing.
		iCurrentFunction = 1
		bError = False
		
	End Sub
	
	Private Sub btnEquals_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnEquals.MouseDown
		' Equals acts only when no error is showing and both bEntered and bFirstNum are set.
		If bError = False And bEntered = True And bFirstNum = True Then
			Select Case iCurrentRadix
				Case 1
					' Roman text is parsed letter by letter, so "XIV" becomes 14.
					dSecondNum = GetRomanDecNum(OutputWindow.Text)
				Case 2
					' Val with the "&H" prefix reads the text as hexadecimal, so "1A" gives 26;
					' the "&O" prefix below reads octal the same way. The "&" suffix reads it as a
					' Long, so "FFFF" gives 65535, not the 16-bit -1.
					dSecondNum = Val("&H" & OutputWindow.Text & "&")
				Case 3
					' CDbl reads the text with the current culture, so "0." gives 0.
					dSecondNum = CDbl(OutputWindow.Text)
				Case 4
					dSecondNum = Val("&O" & OutputWindow.Text & "&")
				Case 5
					dSecondNum = GetBinDecNum(OutputWindow.Text)
			End Select
			' The result or error text is written by CalculateTotal itself; its True-on-error
			' return value is not used here.
			CalculateTotal(dFirstNum, dSecondNum, iCurrentFunction)
			' Setting 1 means a second Equals press does not repeat the operation, since
			' CalculateTotal has no case for 1.
			iCurrentFunction = 1
		End If
	End Sub
	
	Private Sub btnPlusMinus_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnPlusMinus.MouseDown
		' Sign change applies only in decimal mode and only to an entered number; with no
		' operation pending, the negated value also replaces the first operand.
		If bError = False And iCurrentRadix = 3 And bEntered = True Then
			Dim iNewNum As Double
			iNewNum = CDbl(OutputWindow.Text) * - 1
			OutputWindow.Text = CStr(iNewNum)
			If iCurrentFunction = 1 Then dFirstNum = CDbl(OutputWindow.Text)
		End If
	End Sub
	
	'Handles which type of angle measurement is being used
	'Angle Options
	Private Sub rbDeg_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbDeg.CheckedChanged
		' The angle unit is stored only while no error shows, so a change made during an error is
		' not recorded even though the radio button moves.
		If bError = False Then
			iCurrentDRG = 1
		End If
	End Sub
	
	Private Sub rbRadians_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbRadians.CheckedChanged
		If bError = False Then
			iCurrentDRG = 2
		End If
	End Sub
	
	Private Sub rbGradians_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbGradians.CheckedChanged
		If bError = False Then
			iCurrentDRG = 3
		End If
	End Sub
	
	'Memory functions
	Private Sub btnMemoryClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnMemoryClear.Click
		If bError = False Then
			dMemoryNum = 0
		End If
	End Sub
	
	Private Sub btnMemoryRecall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnMemoryRecall.Click
		If bError = False Then
			' A memory of zero is never recalled, so after Memory Clear the display keeps its
			' text.
			If dMemoryNum <> 0 Then
				Select Case iCurrentRadix
					Case 1
						' The stored value is formatted for the current base; in the non-decimal
						' bases the fraction is rounded away, so 2.5 shows as "10" in binary
						' because CLng rounds 2.5 to 2.
						OutputWindow.Text = GetDecRomanStr(dMemoryNum)
					Case 2
						OutputWindow.Text = GetDecHexStr(dMemoryNum)
					Case 3
						OutputWindow.Text = CStr(dMemoryNum)
					Case 4
						OutputWindow.Text = GetDecOctStr(dMemoryNum)
					Case 5
						OutputWindow.Text = GetDecBinStr(dMemoryNum)
				End Select
				' Marks the display as an entered number so that Equals and the sign key accept
				' it.
				bEntered = True
			End If
		End If
	End Sub
	
	Private Sub btnMS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnMS.Click
		If bError = False Then
			' Parses the display with the same per-base rules as Equals and replaces the memory
			' value.
			Select Case iCurrentRadix
				Case 1
					dMemoryNum = GetRomanDecNum(OutputWindow.Text)
				Case 2
					dMemoryNum = Val("&H" & OutputWindow.Text & "&")
				Case 3
					dMemoryNum = CDbl(OutputWindow.Text)
				Case 4
					dMemoryNum = Val("&O" & OutputWindow.Text & "&")
				Case 5
					dMemoryNum = GetBinDecNum(OutputWindow.Text)
			End Select
		End If
	End Sub
	
	Private Sub btnMemoryPlus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnMemoryPlus.Click
		If bError = False Then
			Select Case iCurrentRadix
				Case 1
					dMemoryNum = dMemoryNum + GetRomanDecNum(OutputWindow.Text)
				Case 2
					' In hex mode a display of "FF" adds 255 to memory.
					dMemoryNum = dMemoryNum + Val("&H" & OutputWindow.Text & "&")
				Case 3
					dMemoryNum = dMemoryNum + CDbl(OutputWindow.Text)
				Case 4
					dMemoryNum = dMemoryNum + Val("&O" & OutputWindow.Text & "&")
				Case 5
					dMemoryNum = dMemoryNum + GetBinDecNum(OutputWindow.Text)
			End Select
		End If
	End Sub
	
	Private Sub btnMemoryMinus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnMemoryMinus.Click
		If bError = False Then
			' Subtracts the display, parsed by the same per-base rules, from the memory value.
			Select Case iCurrentRadix
				Case 1
					dMemoryNum = dMemoryNum - GetRomanDecNum(OutputWindow.Text)
				Case 2
					dMemoryNum = dMemoryNum - Val("&H" & OutputWindow.Text & "&")
				Case 3
					dMemoryNum = dMemoryNum - CDbl(OutputWindow.Text)
				Case 4
					dMemoryNum = dMemoryNum - Val("&O" & OutputWindow.Text & "&")
				Case 5
					dMemoryNum = dMemoryNum - GetBinDecNum(OutputWindow.Text)
			End Select
		End If
	End Sub
	
	''' <summary>
	''' Rewrites the display from iOldRadix notation to iNewRadix by parsing it to a number and
	''' formatting that number again. When the two radices are equal, or iOldRadix is outside 1 to
	''' 5, no inner case matches and the text stays as it is. Leaving decimal drops fractions and
	''' negative values: decimal "-7" becomes hex "0", and "2.5" becomes binary "10".
	''' </summary>
	Sub ConvertOutputWindowText(ByVal iOldRadix As Integer, ByVal iNewRadix As Integer)
		
		'iOldRadix = the Radix the output window is showing digits of
		'iNewRadix = the Radix the output window is going to be shown in
		
		
		Dim dOutput As Double
		
		Select Case iOldRadix
			Case 1 'From Roman Numerals
				Select Case iNewRadix
					Case 2 'to Hexadecimal
						' For example "XXVI" reads as 26 and shows as "1A".
						dOutput = GetRomanDecNum(OutputWindow.Text)
						OutputWindow.Text = GetDecHexStr(dOutput)
					Case 3 'to Decimal
						dOutput = GetRomanDecNum(OutputWindow.Text)
						OutputWindow.Text = CStr(dOutput)
					Case 4 'to Octal
						dOutput = GetRomanDecNum(OutputWindow.Text)
						OutputWindow.Text = GetDecOctStr(dOutput)
					Case 5 'to Binary
						dOutput = GetRomanDecNum(OutputWindow.Text)
						OutputWindow.Text = GetDecBinStr(dOutput)
				End Select
			Case 2 'From Hexadecimal
				Select Case iNewRadix
					Case 1 'to Roman Numerals
						dOutput = Val("&H" & OutputWindow.Text & "&")
						OutputWindow.Text = GetDecRomanStr(dOutput)
					Case 3 'to Decimal
						' Val with the hex prefix turns "1A" into 26, shown as "26".
						OutputWindow.Text = CStr(Val("&H" & OutputWindow.Text & "&"))
					Case 4 'to Octal
						' The first line writes decimal text and the next line reads it back with
						' CDbl, so "1A" becomes "26" and then octal "32".
						OutputWindow.Text = CStr(Val("&H" & OutputWindow.Text & "&"))
						OutputWindow.Text = GetDecOctStr(CDbl(OutputWindow.Text))
					Case 5 'to Binary
						OutputWindow.Text = CStr(Val("&H" & OutputWindow.Text & "&")) 'Val for base 16 getting this string to the decimal equivalent
						OutputWindow.Text = GetDecBinStr(CDbl(OutputWindow.Text)) 'GetDecStr values returns the decimal number as string in the proper radix
				End Select
			Case 3 'From Decimal
				Select Case iNewRadix
					Case 1 'to Roman Numerals
						' A decimal display of "0." parses to 0, and every formatter writes 0 as
						' "0".
						OutputWindow.Text = GetDecRomanStr(CDbl(OutputWindow.Text))
					Case 2 'to Hexadecimal
						OutputWindow.Text = GetDecHexStr(CDbl(OutputWindow.Text))
					Case 4 'to Octal
						OutputWindow.Text = GetDecOctStr(CDbl(OutputWindow.Text))
					Case 5 'to Binary
						OutputWindow.Text = GetDecBinStr(CDbl(OutputWindow.Text))
				End Select
			Case 4 'From Octal
				Select Case iNewRadix
					Case 1 'to Roman Numerals
						dOutput = Val("&O" & OutputWindow.Text & "&") 'Val for base 8 getting this string to the decimal equivalent
						OutputWindow.Text = GetDecRomanStr(dOutput)
					Case 2 'to Hexadecimal
						' Octal "17" becomes "15" and then hex "F".
						OutputWindow.Text = CStr(Val("&O" & OutputWindow.Text & "&"))
						OutputWindow.Text = GetDecHexStr(CDbl(OutputWindow.Text))
					Case 3 'to Decimal
						OutputWindow.Text = CStr(Val("&O" & OutputWindow.Text & "&"))
					Case 5 'to Binary
						OutputWindow.Text = CStr(Val("&O" & OutputWindow.Text & "&"))
						OutputWindow.Text = GetDecBinStr(CDbl(OutputWindow.Text))
				End Select
			Case 5 'From Binary
				Select Case iNewRadix
					Case 1 'to Roman Numerals
						dOutput = GetBinDecNum(OutputWindow.Text)
						OutputWindow.Text = GetDecRomanStr(dOutput)
					Case 2 'to Hexadecimal
						' Binary "1111" becomes 15 through GetBinDecNum and then hex "F".
						OutputWindow.Text = CStr(GetBinDecNum(OutputWindow.Text))
						OutputWindow.Text = GetDecHexStr(CDbl(OutputWindow.Text))
					Case 3 'to Decimal
						OutputWindow.Text = CStr(GetBinDecNum(OutputWindow.Text))
					Case 4 'to Octal
						OutputWindow.Text = CStr(GetBinDecNum(OutputWindow.Text))
						OutputWindow.Text = GetDecOctStr(CDbl(OutputWindow.Text))
				End Select
		End Select
	End Sub
	
	''' <summary>
	''' Applies the pending operation iFunction to the two operands and shows the result in the
	''' current base, storing it in dFirstNum so the next operation starts from it. Only codes 2 to
	''' 6 have cases; any other code leaves the display and dFirstNum unchanged and returns False.
	''' An infinite result writes a red error message, sets bError and returns True. The parameters
	''' are Object, so with Option Strict Off the arithmetic is resolved at run time from the values
	''' passed in.
	''' </summary>
	Private Function CalculateTotal(ByVal dFirst As Object, ByVal dSecond As Object, ByVal iFunction As Object) As Boolean
		'Calculator Function Number Chart
		'1 = All Clear
		'2 = Multiplication
		'3 = Division
		'4 = Addition
		'5 = Subtraction
		'6 = Power
		'7 = Square
		'8 = Squareroot
		'9 = Cube
		'10 = Plus/Minus
		'11 = Sine
		'12 = Cosine
		'13 = Tangent
		'14 = Ounce To Gram
		'15 = Farenheight To Celsius
		'16 = Inch To Centimeter
		'17 = Miles to Kilometers
		'18 = Pound To Kilogram
		'19 = Gallon To Litre
		'20 = Factorial
		'21 = Inverse
		'22 = log
		'23 = ln
		
		Dim dTotal As Double
		Select Case iFunction
			Case 3  ' Division
				' With Double operands, a nonzero value divided by zero gives infinity rather than
				' an exception, and the test below looks for exactly that; 5 / 0 is one case.
				dTotal = dFirst / dSecond
				If Double.IsInfinity(dTotal) Then
					OutputWindow.Text = "ERROR - Divide by Zero"
					OutputWindow.ForeColor = System.Drawing.Color.Red
					CalculateTotal = True
					bError = True
				Else
					' The result is formatted for the current base, so 7 / 2 = 3.5 shows as "3.5"
					' in decimal but as "4" in hex, where it is rounded.
					Select Case iCurrentRadix
						Case 1
							OutputWindow.Text = GetDecRomanStr(dTotal)
						Case 2
							OutputWindow.Text = GetDecHexStr(dTotal)
						Case 3
							OutputWindow.Text = CStr(dTotal)
						Case 4
							OutputWindow.Text = GetDecOctStr(dTotal)
						Case 5
							OutputWindow.Text = GetDecBinStr(dTotal)
					End Select
					' The result becomes the first operand of the next operation.
					dFirstNum = dTotal
				End If
			Case 2  'Multiplication
				dTotal = dFirst * dSecond
				If Double.IsInfinity(dTotal) Then
					' Positive infinity is shown as overflow and negative infinity as underflow,
					' so -1E308 * 10 shows "ERROR - Underflow".
					If Double.IsPositiveInfinity(dTotal) Then
						OutputWindow.Text = "ERROR - Overflow"
					Else
						OutputWindow.Text = "ERROR - Underflow"
					End If
					OutputWindow.ForeColor = System.Drawing.Color.Red
					CalculateTotal = True
					bError = True
				Else
					Select Case iCurrentRadix
						Case 1
							OutputWindow.Text = GetDecRomanStr(dTotal)
						Case 2
							OutputWindow.Text = GetDecHexStr(dTotal)
						Case 3
							OutputWindow.Text = CStr(dTotal)
						Case 4
							OutputWindow.Text = GetDecOctStr(dTotal)
						Case 5
							OutputWindow.Text = GetDecBinStr(dTotal)
					End Select
					dFirstNum = dTotal
				End If
			Case 4  'Addition
				dTotal = dFirst + dSecond
				If Double.IsInfinity(dTotal) Then
					If Double.IsPositiveInfinity(dTotal) Then
						OutputWindow.Text = "ERROR - Overflow"
					Else
						OutputWindow.Text = "ERROR - Underflow"
					End If
					OutputWindow.ForeColor = System.Drawing.Color.Red
					CalculateTotal = True
					bError = True
				Else
					Select Case iCurrentRadix
						Case 1
							OutputWindow.Text = GetDecRomanStr(dTotal)
						Case 2
							OutputWindow.Text = GetDecHexStr(dTotal)
						Case 3
							OutputWindow.Text = CStr(dTotal)
						Case 4
							OutputWindow.Text = GetDecOctStr(dTotal)
						Case 5
							OutputWindow.Text = GetDecBinStr(dTotal)
					End Select
					dFirstNum = dTotal
				End If
			Case 5  'Subtracting
				dTotal = dFirst - dSecond
				If Double.IsInfinity(dTotal) Then
					If Double.IsPositiveInfinity(dTotal) Then
						OutputWindow.Text = "ERROR - Overflow"
					Else
						OutputWindow.Text = "ERROR - Underflow"
					End If
					OutputWindow.ForeColor = System.Drawing.Color.Red
					CalculateTotal = True
					bError = True
				Else
					' Subtraction, unlike the other cases, writes decimal text first and then
					' converts it from DECNUM to the current base; when iCurrentRadix equals
					' DECNUM the text stays as written.
					OutputWindow.Text = CStr(dTotal)
					ConvertOutputWindowText(DECNUM, iCurrentRadix)
					dFirstNum = dTotal
				End If
			Case 6  'Exponent
				' The ^ operator always gives a Double, so 10 ^ 400 becomes positive infinity and
				' shows as overflow.
				dTotal = dFirst ^ dSecond
				If Double.IsInfinity(dTotal) Then
					If Double.IsPositiveInfinity(dTotal) Then
						OutputWindow.Text = "ERROR - Overflow"
					Else
						OutputWindow.Text = "ERROR - Underflow"
					End If
					OutputWindow.ForeColor = System.Drawing.Color.Red
					CalculateTotal = True
					bError = True
				Else
					Select Case iCurrentRadix
						Case 1
							OutputWindow.Text = GetDecRomanStr(dTotal)
						Case 2
							OutputWindow.Text = GetDecHexStr(dTotal)
						Case 3
							OutputWindow.Text = CStr(dTotal)
						Case 4
							OutputWindow.Text = GetDecOctStr(dTotal)
						Case 5
							OutputWindow.Text = GetDecBinStr(dTotal)
					End Select
					dFirstNum = dTotal
				End If
				
		End Select
		
	End Function
	
	''' <summary>
	''' Splits the value into thousands, hundreds, tens and ones, then appends the matching letters;
	''' 1994 gives "M" + "CM" + "XC" + "IV". Thousands are written as repeated M with no upper
	''' limit, so 4000 gives "MMMM". As in GetDecHexStr, a fraction is rounded first: 9.5 gives "X".
	''' </summary>
	Public Function GetDecRomanStr(ByVal dDecimal As Double) As String
		Dim iCount As Integer
		Dim iHundreds As Integer
		Dim iOnes As Integer
		Dim iTens As Integer
		Dim iThousands As Integer
		Dim sHundreds(9) As String
		Dim sOnes(9) As String
		Dim sTens(9) As String
		Dim sRoman As String
		
		sHundreds(1) = "C"
		sHundreds(2) = "CC"
		sHundreds(3) = "CCC"
		sHundreds(4) = "CD"
		sHundreds(5) = "D"
		sHundreds(6) = "DC"
		sHundreds(7) = "DCC"
		sHundreds(8) = "DCCC"
		sHundreds(9) = "CM"
		
		sTens(1) = "X"
		sTens(2) = "XX"
		sTens(3) = "XXX"
		sTens(4) = "XL"
		sTens(5) = "L"
		sTens(6) = "LX"
		sTens(7) = "LXX"
		sTens(8) = "LXXX"
		sTens(9) = "XC"
		
		sOnes(1) = "I"
		sOnes(2) = "II"
		sOnes(3) = "III"
		sOnes(4) = "IV"
		sOnes(5) = "V"
		sOnes(6) = "VI"
		sOnes(7) = "VII"
		sOnes(8) = "VIII"
		sOnes(9) = "IX"
		
		'Split the number into its decimal places
		dDecimal = CLng(dDecimal)
		' Each step takes the whole count for one place and keeps the remainder: 1994 gives (1994
		' - 994) / 1000 = 1 thousand with 994 left, then 9 hundreds, 9 tens and 4 ones.
		iThousands = CInt((dDecimal - dDecimal Mod 1000) / 1000)
		dDecimal = dDecimal Mod 1000
		iHundreds = CInt((dDecimal - dDecimal Mod 100) / 100)
		dDecimal = dDecimal Mod 100
		iTens = CInt((dDecimal - dDecimal Mod 10) / 10)
		dDecimal = dDecimal Mod 10
		iOnes = CInt(dDecimal)
		
		sRoman = ""
		' One M is added per thousand, so the string grows with the value, and a thousands count
		' past the Integer range makes CInt above throw.
		For iCount = 1 To iThousands
			sRoman = sRoman & "M"
		Next
		' A place of zero adds nothing because index 0 of each table is never read. Negative input
		' gives place counts that are not above zero, so every place is skipped and -14 comes out
		' as "0".
		If iHundreds > 0 Then
			sRoman = sRoman & sHundreds(iHundreds)
		End If
		If iTens > 0 Then
			sRoman = sRoman & sTens(iTens)
		End If
		If iOnes > 0 Then
			sRoman = sRoman & sOnes(iOnes)
		End If
		' Zero has no Roman form, so "0" is returned, and GetRomanDecNum reads "0" back as 0.
		If sRoman.Length = 0 Then
			sRoman = "0"
		End If
		
		Return sRoman
	End Function
	
	''' <summary>
	''' Reads a Roman numeral from the left one place at a time: any number of M, then one hundreds
	''' group, one tens group and one ones group. Each group is either a subtractive pair (CM or CD,
	''' XC or XL, IX or IV) or an optional D, L or V followed by repeated C, X or I. Reading stops
	''' at the first letter that does not fit the next place and ignores the rest, so "IM" gives 1.
	''' Only uppercase letters match, and text with no match, such as "0" or an empty string, gives
	''' 0.
	''' </summary>
	Public Function GetRomanDecNum(ByVal sRomanStr As String) As Double
		Dim dTotal As Double = 0
		Dim iHundreds As Integer
		Dim iOnes As Integer
		Dim iTens As Integer
		' A trailing space lets every "Length > 1" test below mean "a letter is left", so a lone
		' last letter such as the I of VI is read too; the space itself matches no letter.
		sRomanStr = sRomanStr & " "
		' The space added above means the text always has at least one character, so this
		' Substring works even for empty input.
		Dim sChar As String = sRomanStr.Substring(0, 1)
		
		'Thousands
		Do While sChar = "M"
			dTotal = dTotal + 1000
			sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
			If sRomanStr.Length <> 0 Then
				sChar = sRomanStr.Substring(0, 1)
			Else
				sChar = ""
			End If
		Loop
		
		'Hundreds
		iHundreds = 0
		' D is tested between the two pairs, which causes no clash because text that starts with D
		' cannot also start with CM or CD.
		If sRomanStr.Length > 1 Then
			If sRomanStr.Substring(0, 2) = "CM" Then
				iHundreds = 9
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			ElseIf sRomanStr.Substring(0, 1) = "D" Then
				iHundreds = 5
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
			ElseIf sRomanStr.Substring(0, 2) = "CD" Then
				iHundreds = 4
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			End If
		End If
		' C letters are counted only on top of nothing or on a D, so "DCCC" gives 5 + 3 = 8
		' hundreds, and no further C is read after CM or CD. The loop has no limit, so "CCCCC"
		' gives 500.
		If (iHundreds = 0 Or iHundreds = 5) AndAlso sRomanStr.Length > 1 Then
			sChar = sRomanStr.Substring(0, 1)
			Do While sChar = "C"
				iHundreds = iHundreds + 1
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
				If sRomanStr.Length <> 0 Then
					sChar = sRomanStr.Substring(0, 1)
				Else
					sChar = ""
				End If
			Loop
		End If
		dTotal = dTotal + iHundreds * 100
		
		'Tens
		iTens = 0
		If sRomanStr.Length > 1 Then
			If sRomanStr.Substring(0, 2) = "XC" Then
				iTens = 9
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			ElseIf sRomanStr.Substring(0, 1) = "L" Then
				iTens = 5
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
			ElseIf sRomanStr.Substring(0, 2) = "XL" Then
				iTens = 4
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			End If
		End If
		' Tens follow the same pattern as hundreds: "LXX" gives 5 + 2 = 7 tens.
		If (iTens = 0 Or iTens = 5) AndAlso sRomanStr.Length > 1 Then
			sChar = sRomanStr.Substring(0, 1)
			Do While sChar = "X"
				iTens = iTens + 1
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
				If sRomanStr.Length <> 0 Then
					sChar = sRomanStr.Substring(0, 1)
				Else
					sChar = ""
				End If
			Loop
		End If
		dTotal = dTotal + iTens * 10
		
		'Ones
		iOnes = 0
		If sRomanStr.Length > 1 Then
			If sRomanStr.Substring(0, 2) = "IX" Then
				iOnes = 9
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			ElseIf sRomanStr.Substring(0, 1) = "V" Then
				iOnes = 5
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
			ElseIf sRomanStr.Substring(0, 2) = "IV" Then
				iOnes = 4
				sRomanStr = sRomanStr.Substring(2, sRomanStr.Length - 2)
			End If
		End If
		If (iOnes = 0 Or iOnes = 5) AndAlso sRomanStr.Length > 1 Then
			sChar = sRomanStr.Substring(0, 1)
			Do While sChar = "I"
				iOnes = iOnes + 1
				sRomanStr = sRomanStr.Substring(1, sRomanStr.Length - 1)
				If sRomanStr.Length <> 0 Then
					sChar = sRomanStr.Substring(0, 1)
				Else
					sChar = ""
				End If
			Loop
		End If
		dTotal = dTotal + iOnes
		
		' "MCMXCIV" gives 1000 + 900 + 90 + 4 = 1994.
		Return dTotal
	End Function
	
	''' <summary>
	''' Builds the hex digits from least significant to most by repeated division by 16, then
	''' reverses them. For 26 the first digit is 10 and the quotient is 1; the loop adds "A", then
	''' the final digit 1 is added, giving "A1", which reverses to "1A". Zero and negative input
	''' give "0" because the quotient is never positive and the last digit is not above zero; CLng
	''' rounds any fraction first.
	''' </summary>
	Public Function GetDecHexStr(ByVal dDecimal As Double) As String
		Dim iDigit As Integer
		Dim lQuotient As Long
		Dim sHex As String = ""
		
		iDigit = CInt(CLng(dDecimal) Mod 16)
		lQuotient = CLng(dDecimal) \ 16
		' Inside the loop every digit is added, zeros included, so 256 gives "001", which reverses
		' to "100".
		Do While lQuotient > 0
			sHex = sHex & GetHexDigit(iDigit)
			dDecimal = lQuotient
			iDigit = CInt(dDecimal Mod 16)
			lQuotient = CLng(dDecimal) \ 16
		Loop
		' The last digit is the most significant one and is zero only when the whole value is zero
		' or negative, so skipping it then leaves an empty string.
		If iDigit > 0 Then
			sHex = sHex & GetHexDigit(iDigit)
		End If
		If sHex.Length = 0 Then
			sHex = "0"
		End If
		
		Return StrReverse(sHex)
	End Function
	
	Public Function GetHexDigit(ByVal iDigit As Integer) As String
		' Hex of a value from 0 to 15 is its single uppercase digit, so 10 gives "A".
		Return Hex(iDigit)
	End Function
	
	''' <summary>
	''' The rounded integer part in octal; as in GetDecHexStr, zero and negative values give "0".
	''' </summary>
	Public Function GetDecOctStr(ByVal dDecimal As Double) As String
		' Negative values are raised to 0 before Oct, which would otherwise write them in
		' two's-complement form; 26 gives "32".
		Return Oct(Math.Max(CLng(dDecimal), 0))
	End Function
	
	''' <summary>
	''' The rounded integer part in binary; 42 gives "101010", and zero and negative values "0".
	''' </summary>
	Public Function GetDecBinStr(ByVal dDecimal As Double) As String
		' The clamp to 0 keeps Convert.ToString from writing a negative Long as 64
		' two's-complement bits.
		Return Convert.ToString(Math.Max(CLng(dDecimal), 0), 2)
	End Function
	
	''' <summary>
	''' Reads binary digits from the left up to the first other character, as Val reads octal text;
	''' "101010" gives 42.
	''' </summary>
	Public Function GetBinDecNum(ByVal sBinStr As String) As Double
		Dim dTotal As Double = 0
		For Each cDigit As Char In sBinStr
			' Any character other than 0 or 1, such as a minus sign or a point, ends the reading,
			' so "-101" gives 0, "10.1" gives 2 and empty text gives 0.
			If cDigit <> "0" And cDigit <> "1" Then Exit For
			' Val of a digit character gives its number, and each step doubles the total and adds
			' the bit, so "101" runs 1, 2, 5.
			dTotal = dTotal * 2 + Val(cDigit)
		Next
		Return dTotal
	End Function
	
End Class

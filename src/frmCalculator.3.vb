' Turns key presses into presses of the form's on-screen buttons, so typing goes through the same
' DoMouseDown and DoMouseUp path as a mouse click. For each recognised key the handler builds a
' left-button MouseEventArgs at the centre of the matching button, calls DoMouseDown, blocks for
' 250 ms with Thread.Sleep, and then calls DoMouseUp with an identical argument. Letter and digit
' keys are checked against the shared iCurrentRadix field first, and a key whose radix test fails
' does nothing. The 1, 0, operator, equals, backspace and clear keys have no radix test. Keys that
' match no case are ignored.
Imports System.Threading

Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every KeyDown of the form. Each branch sends its button a down/up pair. Because the
    ''' pair and the sleep between them run inside this handler, the handler returns only after the
    ''' button has had both calls. e.Handled is never set, so the key event still goes on to normal
    ''' processing after the simulated click.
    ''' </summary>
    Private Sub frmCalculator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData is the key code combined with any modifier flags, so each case matches only the
        ' bare key. Shift+A, Ctrl+5 or Shift+= carry extra bits and fall through every case
        ' without doing anything.
        Select Case e.KeyData
            Case Keys.A
                ' A, B, E and F reach their buttons only when iCurrentRadix is exactly 2. In every
                ' other radix the key press is dropped even if the button is visible.
                If iCurrentRadix = 2 Then
                    ' The point is the button's centre in its parent's coordinates, because
                    ' Location is relative to the parent and not to the button itself. The "/"
                    ' operator gives a Double, which is narrowed to Integer when passed to
                    ' MouseEventArgs. For example, Location.X = 10 and Width = 25 give 10 + 12.5 =
                    ' 22.5, which rounds half to even to 22. Clicks is 1 and the wheel delta is 0.
                    btnA.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnA.Location.X + btnA.Size.Width / 2, btnA.Location.Y + btnA.Size.Height / 2, 0))
                    ' Holds the simulated press for a quarter second between down and up, on the
                    ' same thread that is handling the key. The form processes no other messages
                    ' during the pause, so anything that DoMouseDown drew is only repainted
                    ' afterwards, and key repeats queue up behind the pause.
                    Thread.Sleep(250)
                    ' The release reuses the same button, click count and centre point as the
                    ' press, so any hit test in DoMouseUp that compares the point with the
                    ' button's bounds sees the same location on both calls.
                    btnA.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnA.Location.X + btnA.Size.Width / 2, btnA.Location.Y + btnA.Size.Height / 2, 0))
                End If
            Case Keys.B
                If iCurrentRadix = 2 Then
                    btnB.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnB.Location.X + btnB.Size.Width / 2, btnB.Location.Y + btnB.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnB.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnB.Location.X + btnB.Size.Width / 2, btnB.Location.Y + btnB.Size.Height / 2, 0))
                End If
            Case Keys.C
                If iCurrentRadix = 2 Or iCurrentRadix = 1 Then
                    btnC.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnC.Location.X + btnC.Size.Width / 2, btnC.Location.Y + btnC.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnC.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnC.Location.X + btnC.Size.Width / 2, btnC.Location.Y + btnC.Size.Height / 2, 0))
                End If
            Case Keys.D
                If iCurrentRadix = 2 Or iCurrentRadix = 1 Then
                    btnD.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnD.Location.X + btnD.Size.Width / 2, btnD.Location.Y + btnD.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnD.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnD.Location.X + btnD.Size.Width / 2, btnD.Location.Y + btnD.Size.Height / 2, 0))
                End If
            Case Keys.E
                If iCurrentRadix = 2 Then
                    btnE.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnE.Location.X + btnE.Size.Width / 2, btnE.Location.Y + btnE.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnE.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnE.Location.X + btnE.Size.Width / 2, btnE.Location.Y + btnE.Size.Height / 2, 0))
                End If
            Case Keys.F
                If iCurrentRadix = 2 Then
                    btnF.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnF.Location.X + btnF.Size.Width / 2, btnF.Location.Y + btnF.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnF.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnF.Location.X + btnF.Size.Width / 2, btnF.Location.Y + btnF.Size.Height / 2, 0))
                End If
            Case Keys.M
                If iCurrentRadix = 1 Then
                    btnM.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnM.Location.X + btnM.Size.Width / 2, btnM.Location.Y + btnM.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnM.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnM.Location.X + btnM.Size.Width / 2, btnM.Location.Y + btnM.Size.Height / 2, 0))
                End If
            Case Keys.L
                If iCurrentRadix = 1 Then
                    btnL.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnL.Location.X + btnL.Size.Width / 2, btnL.Location.Y + btnL.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnL.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnL.Location.X + btnL.Size.Width / 2, btnL.Location.Y + btnL.Size.Height / 2, 0))
                End If
            Case Keys.X
                If iCurrentRadix = 1 Then
                    btnX.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnX.Location.X + btnX.Size.Width / 2, btnX.Location.Y + btnX.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnX.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnX.Location.X + btnX.Size.Width / 2, btnX.Location.Y + btnX.Size.Height / 2, 0))
                End If
            Case Keys.V
                If iCurrentRadix = 1 Then
                    btnV.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnV.Location.X + btnV.Size.Width / 2, btnV.Location.Y + btnV.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnV.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnV.Location.X + btnV.Size.Width / 2, btnV.Location.Y + btnV.Size.Height / 2, 0))
                End If
            Case Keys.I
                If iCurrentRadix = 1 Then
                    btnI.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnI.Location.X + btnI.Size.Width / 2, btnI.Location.Y + btnI.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btnI.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnI.Location.X + btnI.Size.Width / 2, btnI.Location.Y + btnI.Size.Height / 2, 0))
                End If
            ' The main-row digit and the numeric-keypad digit share one case, so either key clicks
            ' the same button. Digits 9 and 8 pass in radix 3 or 2 but not in radix 4, while 7
            ' down to 2 also pass in radix 4.
            Case Keys.D9, Keys.NumPad9
                If iCurrentRadix = 3 Or iCurrentRadix = 2 Then
                    btn9.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn9.Location.X + btn9.Size.Width / 2, btn9.Location.Y + btn9.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn9.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn9.Location.X + btn9.Size.Width / 2, btn9.Location.Y + btn9.Size.Height / 2, 0))
                End If
            Case Keys.D8, Keys.NumPad8
                If iCurrentRadix = 3 Or iCurrentRadix = 2 Then
                    btn8.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn8.Location.X + btn8.Size.Width / 2, btn8.Location.Y + btn8.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn8.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn8.Location.X + btn8.Size.Width / 2, btn8.Location.Y + btn8.Size.Height / 2, 0))
                End If
            ' Digits 7 through 2 are accepted when iCurrentRadix is 3, 4 or 2. Any other value,
            ' including 1, drops the key.
            Case Keys.D7, Keys.NumPad7
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn7.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn7.Location.X + btn7.Size.Width / 2, btn7.Location.Y + btn7.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn7.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn7.Location.X + btn7.Size.Width / 2, btn7.Location.Y + btn7.Size.Height / 2, 0))
                End If
            Case Keys.D6, Keys.NumPad6
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn6.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn6.Location.X + btn6.Size.Width / 2, btn6.Location.Y + btn6.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn6.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn6.Location.X + btn6.Size.Width / 2, btn6.Location.Y + btn6.Size.Height / 2, 0))
                End If
            Case Keys.D5, Keys.NumPad5
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn5.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn5.Location.X + btn5.Size.Width / 2, btn5.Location.Y + btn5.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn5.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn5.Location.X + btn5.Size.Width / 2, btn5.Location.Y + btn5.Size.Height / 2, 0))
                End If
            Case Keys.D4, Keys.NumPad4
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn4.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn4.Location.X + btn4.Size.Width / 2, btn4.Location.Y + btn4.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn4.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn4.Location.X + btn4.Size.Width / 2, btn4.Location.Y + btn4.Size.Height / 2, 0))
                End If
            Case Keys.D3, Keys.NumPad3
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn3.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn3.Location.X + btn3.Size.Width / 2, btn3.Location.Y + btn3.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn3.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn3.Location.X + btn3.Size.Width / 2, btn3.Location.Y + btn3.Size.Height / 2, 0))
                End If
            Case Keys.D2, Keys.NumPad2
                If iCurrentRadix = 3 Or iCurrentRadix = 4 Or iCurrentRadix = 2 Then
                    btn2.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn2.Location.X + btn2.Size.Width / 2, btn2.Location.Y + btn2.Size.Height / 2, 0))
                    Thread.Sleep(250)
                    btn2.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn2.Location.X + btn2.Size.Width / 2, btn2.Location.Y + btn2.Size.Height / 2, 0))
                End If
            ' Digits 1 and 0 have no radix test at all. They click their buttons whatever
            ' iCurrentRadix holds, including values outside 1 to 4.
            Case Keys.D1, Keys.NumPad1
                btn1.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn1.Location.X + btn1.Size.Width / 2, btn1.Location.Y + btn1.Size.Height / 2, 0))
                Thread.Sleep(250)
                btn1.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn1.Location.X + btn1.Size.Width / 2, btn1.Location.Y + btn1.Size.Height / 2, 0))
            Case Keys.D0, Keys.NumPad0
                btn0.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn0.Location.X + btn0.Size.Width / 2, btn0.Location.Y + btn0.Size.Height / 2, 0))
                Thread.Sleep(250)
                btn0.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btn0.Location.X + btn0.Size.Width / 2, btn0.Location.Y + btn0.Size.Height / 2, 0))
            ' Only the keypad decimal key is mapped. The main-row period key produces a different
            ' key code and is ignored, and no radix test is applied.
            Case Keys.Decimal
                btnDecimal.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnDecimal.Location.X + btnDecimal.Size.Width / 2, btnDecimal.Location.Y + btnDecimal.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnDecimal.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnDecimal.Location.X + btnDecimal.Size.Width / 2, btnDecimal.Location.Y + btnDecimal.Size.Height / 2, 0))
            ' Both the keypad divide key and the main-row "/" key (OemQuestion without Shift)
            ' click the divide button.
            Case Keys.Divide, Keys.OemQuestion
                btnDivide.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnDivide.Location.X + btnDivide.Size.Width / 2, btnDivide.Location.Y + btnDivide.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnDivide.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnDivide.Location.X + btnDivide.Size.Width / 2, btnDivide.Location.Y + btnDivide.Size.Height / 2, 0))
            ' Only the keypad multiply key is mapped. Shift+8 on the main row arrives with the
            ' Shift flag and a digit code, so it does not match this case. Without Shift, the bare
            ' 8 is handled by the digit case above.
            Case Keys.Multiply
                btnMultiply.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnMultiply.Location.X + btnMultiply.Size.Width / 2, btnMultiply.Location.Y + btnMultiply.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnMultiply.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnMultiply.Location.X + btnMultiply.Size.Width / 2, btnMultiply.Location.Y + btnMultiply.Size.Height / 2, 0))
            ' The keypad subtract key and the main-row minus key both click the minus button.
            Case Keys.Subtract, Keys.OemMinus
                btnMinus.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnMinus.Location.X + btnMinus.Size.Width / 2, btnMinus.Location.Y + btnMinus.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnMinus.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnMinus.Location.X + btnMinus.Size.Width / 2, btnMinus.Location.Y + btnMinus.Size.Height / 2, 0))
            ' Only the keypad add key clicks plus. The main-row plus needs Shift on the Oemplus
            ' key, so its KeyData carries the Shift flag and matches neither this case nor the
            ' equals case below.
            Case Keys.Add
                btnPlus.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnPlus.Location.X + btnPlus.Size.Width / 2, btnPlus.Location.Y + btnPlus.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnPlus.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnPlus.Location.X + btnPlus.Size.Width / 2, btnPlus.Location.Y + btnPlus.Size.Height / 2, 0))
            ' Enter and the unshifted Oemplus key, which is "=" on common layouts, both click the
            ' equals button. Shifting Oemplus changes KeyData, so Shift+= is ignored rather than
            ' treated as plus or equals.
            Case Keys.Enter, Keys.Oemplus
                btnEquals.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnEquals.Location.X + btnEquals.Size.Width / 2, btnEquals.Location.Y + btnEquals.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnEquals.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnEquals.Location.X + btnEquals.Size.Width / 2, btnEquals.Location.Y + btnEquals.Size.Height / 2, 0))
            ' Backspace is forwarded to btnBackSpace in every radix, using the same press, pause
            ' and release sequence as the other keys.
            Case Keys.Back
                btnBackSpace.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnBackSpace.Location.X + btnBackSpace.Size.Width / 2, btnBackSpace.Location.Y + btnBackSpace.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnBackSpace.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnBackSpace.Location.X + btnBackSpace.Size.Width / 2, btnBackSpace.Location.Y + btnBackSpace.Size.Height / 2, 0))
            ' Escape clicks btnClear with no radix test. Like every other branch it holds the
            ' press for 250 ms before the release.
            Case Keys.Escape
                btnClear.DoMouseDown(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnClear.Location.X + btnClear.Size.Width / 2, btnClear.Location.Y + btnClear.Size.Height / 2, 0))
                Thread.Sleep(250)
                btnClear.DoMouseUp(New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, btnClear.Location.X + btnClear.Size.Width / 2, btnClear.Location.Y + btnClear.Size.Height / 2, 0))
        End Select
    End Sub

End Class

''' <summary>
''' The calculator's jobs, each through Form1 as the program builds it, then the rules they rest on.
''' </summary>
Public Class CalculatorTests

    <Fact()> Public Sub StartShowsZeroAndTheClock()
        Using calculator As Form1 = OpenCalculator()
            Assert.Equal("0", calculator.lDisplay.Text)
            Assert.Matches("^\d{1,2}:\d\d$", calculator.Label2.Text)
            TypeKeys(calculator, "7")
            Assert.Equal("7", calculator.lDisplay.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Typing "2.5" after the keys 1, ".", 5 gives "1.525", so a second decimal point in one entry
    ''' is dropped. An operator then ends the entry, and the next digit starts a new number.
    ''' </summary>
    <Fact()> Public Sub DigitKeysAndTypedDigitsEnterOneNumber()
        Using calculator As Form1 = OpenCalculator()
            Tap(calculator, "1", ".", "5")
            TypeKeys(calculator, "2.5")
            Assert.Equal("1.525", calculator.lDisplay.Text)
            Tap(calculator, "+", "7")
            Assert.Equal("7", calculator.lDisplay.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Operators are applied in the order they are entered, with no precedence. 12 + 30 gives 42,
    ''' and a digit typed after "=" starts a new number rather than extending the result.
    ''' </summary>
    <Fact()> Public Sub ArithmeticRunsLeftToRight()
        Using calculator As Form1 = OpenCalculator()
            Tap(calculator, "1", "2", "+", "3", "0", "=")
            Assert.Equal("42", calculator.lDisplay.Text)
            ' 2 + 3 x 4 gives (2 + 3) x 4 = 20, not the 14 that precedence would give.
            Tap(calculator, "2", "+", "3", "x", "4", "=")
            Assert.Equal("20", calculator.lDisplay.Text)
            Tap(calculator, "C")
            ' These keys are pressed by control rather than found by their Text; followed by "="
            ' they must leave 2.
            Press(calculator.CustomLabel5, calculator.CustomLabel16, calculator.CustomLabel3)
            Tap(calculator, "=")
            Assert.Equal("2", calculator.lDisplay.Text)
            Tap(calculator, "C")
            ' Typed "*" and "/" work like the on-screen operator keys: ((9 - 4) * 3) / 5 = 3.
            TypeKeys(calculator, "9-4*3/5=")
            Assert.Equal("3", calculator.lDisplay.Text)
            Tap(calculator, "C")
            TypeKeys(calculator, "6+1")
            ' Enter reaches the form through ProcessDialogKey rather than OnKeyPress and acts as
            ' "=", so 6 + 1 gives 7.
            PressEnter(calculator)
            Assert.Equal("7", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub FunctionKeys()
        Using calculator As Form1 = OpenCalculator()
            TypeKeys(calculator, "5")
            ' "+/-" flips the sign in both directions.
            Tap(calculator, "+/-")
            Assert.Equal("-5", calculator.lDisplay.Text)
            Tap(calculator, "+/-")
            Assert.Equal("5", calculator.lDisplay.Text)
            ' With 200 + 15 pending, "%" shows 15 percent of the first operand, 30. "=" then adds
            ' that value: 200 + 30 = 230.
            Tap(calculator, "C", "2", "0", "0", "+", "1", "5", "%")
            Assert.Equal("30", calculator.lDisplay.Text)
            Tap(calculator, "=")
            Assert.Equal("230", calculator.lDisplay.Text)
            ' "1/X" replaces the entry 4 with 0.25 and keeps the pending "+", so "=" gives 2 +
            ' 0.25 = 2.25.
            Tap(calculator, "C", "2", "+", "4", "1/X")
            Assert.Equal("0.25", calculator.lDisplay.Text)
            Tap(calculator, "=")
            Assert.Equal("2.25", calculator.lDisplay.Text)
            Tap(calculator, "C", "9")
            Press(calculator.CustomLabel20)
            Assert.Equal("3", calculator.lDisplay.Text)
            Tap(calculator, "C", "1", "+", "3", "=")
            Press(calculator.CustomLabel20)
            Assert.Equal("2", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub BackspaceClearEntryAndClear()
        Using calculator As Form1 = OpenCalculator()
            TypeKeys(calculator, "123")
            ' CustomLabel28 and the Backspace key each remove the last digit: 123 becomes 12, then
            ' 1.
            Press(calculator.CustomLabel28)
            Assert.Equal("12", calculator.lDisplay.Text)
            KeyDown(calculator, Keys.Back)
            Assert.Equal("1", calculator.lDisplay.Text)
            TypeKeys(calculator, "+45")
            ' "CE" clears only the entry 45 and keeps the pending "1 +", so typing 6 and "=" gives
            ' 1 + 6 = 7.
            Tap(calculator, "CE")
            Assert.Equal("0", calculator.lDisplay.Text)
            TypeKeys(calculator, "6=")
            Assert.Equal("7", calculator.lDisplay.Text)
            Tap(calculator, "C")
            Assert.Equal("0", calculator.lDisplay.Text)
            ' After a reset the pending "+" is gone, so "=" leaves the 2 as it is.
            TypeKeys(calculator, "8+")
            ' Escape performs the same reset as "C".
            KeyDown(calculator, Keys.Escape)
            Assert.Equal("0", calculator.lDisplay.Text)
            TypeKeys(calculator, "2=")
            Assert.Equal("2", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub MemoryKeysAndSign()
        Using calculator As Form1 = OpenCalculator()
            TypeKeys(calculator, "5")
            ' "mS" stores the entry 5, and CustomLabel25 shows "M" while a value is held.
            Tap(calculator, "mS")
            Assert.Equal("M", calculator.CustomLabel25.Text)
            ' "m+" adds the entry 3 to the stored 5, and "mR" recalls 8.
            Tap(calculator, "C", "3", "m+", "mR")
            Assert.Equal("8", calculator.lDisplay.Text)
            ' "mC" empties the memory and blanks the indicator, so a recall after "C" shows 0.
            Tap(calculator, "mC")
            Assert.Equal("", calculator.CustomLabel25.Text)
            Tap(calculator, "C", "mR")
            Assert.Equal("0", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub KeyChangesColourUnderMouseAndWhilePressed()
        Using calculator As Form1 = OpenCalculator()
            Dim key As CustomLabel = calculator.CustomLabel9
            Dim face As Color = key.BackColor
            ' Hovering copies the key's BackColor into BackColor2, which flattens the gradient to
            ' one colour.
            Raise(key, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(face, key.BackColor2)
            ' Pressing turns the face green, and releasing sets BackColor to (0, 0, 160). Leaving
            ' then sets BackColor2 to that same colour.
            Raise(key, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
            Assert.Equal(Color.Green, key.BackColor)
            Raise(key, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
            Assert.Equal(Color.FromArgb(0, 0, 160), key.BackColor)
            Raise(key, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(Color.FromArgb(0, 0, 160), key.BackColor2)
        End Using
    End Sub

    <Fact()> Public Sub KeyDrawsItsTextOnARoundedFace()
        Using calculator As Form1 = OpenCalculator()
            Dim key As CustomLabel = calculator.CustomLabel26
            ' DrawToBitmap runs the key's own paint methods, so the bitmap holds what PaintFace
            ' and CustomLabel.OnPaint draw.
            Dim face As New Bitmap(key.Width, key.Height)
            key.DrawToBitmap(face, New Rectangle(Point.Empty, face.Size))
            ' The corner pixel lies outside the rounded path. It must keep the form's BackColor,
            ' which PaintFace clears to before filling the face; a square face would cover it.
            Assert.Equal(calculator.BackColor.ToArgb(), face.GetPixel(0, 0).ToArgb())
            Dim inked As Integer = 0
            ' Counts pixels with strong red and little green or blue, inside a margin of 10 pixels
            ' at the left and right and 5 at the top and bottom.
            For x As Integer = 10 To face.Width - 10
                For y As Integer = 5 To face.Height - 5
                    Dim pixel As Color = face.GetPixel(x, y)
                    If pixel.R > 150 And pixel.G < 100 And pixel.B < 50 Then inked += 1
                Next
            Next
            ' At least 20 such pixels show that the text was drawn. At most half the key's area
            ' rules out a face filled in that colour.
            Assert.InRange(inked, 20, face.Width * face.Height \ 2)
        End Using
    End Sub

    <Fact()> Public Sub DivideByZeroKeepsTheFirstOperandAndSaysSo()
        Using calculator As Form1 = OpenCalculator()
            Dim shown As String = Nothing
            ' The dialog blocks TypeKeys until it closes. This forms Timer still ticks inside the
            ' dialog's message loop, records the caption of every other open form and closes it.
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(open) Not open Is calculator).ToList()
                                            shown = box.Text
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            TypeKeys(calculator, "8/0=")
            closer.Stop()
            ' After the dialog closes, the first operand 8 stays on the display.
            Assert.Equal("Calculator", shown)
            Assert.Equal("8", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub BackspaceIsRefusedAfterAResultAndLeavesZeroForALoneMinus()
        Using calculator As Form1 = OpenCalculator()
            TypeKeys(calculator, "2+3=")
            ' After "=", both the Backspace key and CustomLabel28 leave the result 5 unchanged.
            KeyDown(calculator, Keys.Back)
            Press(calculator.CustomLabel28)
            Assert.Equal("5", calculator.lDisplay.Text)
            TypeKeys(calculator, "5")
            ' Backspace on "-5" removes the 5, and the lone minus left behind is shown as 0.
            Tap(calculator, "+/-")
            Press(calculator.CustomLabel28)
            Assert.Equal("0", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub ClearEntryAfterAnOperatorPutsTheEarlierOperatorBack()
        Using calculator As Form1 = OpenCalculator()
            TypeKeys(calculator, "2+3*")
            ' "*" after 2 + 3 works out 5. "CE" then drops the "*" and brings back the earlier
            ' "+", so 4 and "=" give 5 + 4 = 9 rather than 5 x 4 = 20.
            Tap(calculator, "CE")
            TypeKeys(calculator, "4=")
            Assert.Equal("9", calculator.lDisplay.Text)
        End Using
    End Sub

    <Fact()> Public Sub DisplayFontShrinksPastTwentyFourCharacters()
        Using calculator As Form1 = OpenCalculator()
            ' Up to 24 characters the display font stays at 18.75 points; the 25th character
            ' shrinks it to 14.75.
            TypeKeys(calculator, New String("1"c, 24))
            Assert.Equal(18.75F, calculator.lDisplay.Font.Size)
            TypeKeys(calculator, "1")
            Assert.Equal(14.75F, calculator.lDisplay.Font.Size)
        End Using
    End Sub

End Class

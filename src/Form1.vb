Imports System.Reflection
Imports System.IO
Public Class Form1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Visual styles must be enabled before the first control is created.
        Application.EnableVisualStyles()
        Application.Run(New Form1)
    End Sub

    ' ---------------------------------------------------------
    ' Initialize variables for the Memory function.
    Dim memoryValue As Double = 0
    '-------------------------------
    ' Initialize variables for the Calculator function.
    ' Maintain values for up to two operands.
    Private mOp1 As Double
    Private mOp2 As Double
    ' Maintains a count of the number of operands in mOp1 and mOp2.
    Private mNumOps As Integer
    ' Maintains the previous input: operand, operator, CE, or none.
    Private Enum Operation
        None
        Operand
        [Operator]
        CE
        Cancel
    End Enum
    ' Keeps track of the last key pressed before the current key.
    Private mLastInput As Operation
    ''' <summary>
    ''' Holds the operator waiting for its second operand. This is normally "+", "-", "*" or "/",
    ''' but it can also be another key's Text such as "=".
    ''' </summary>
    Private mOpFlag As String
    ''' <summary>
    ''' The operator that was pending before the last operator key; CE restores it.
    ''' </summary>
    Private mOpPrev As String
    '-----------------------------------------------------------

    Private mMinus As String = "-"
    Private mDecValue As String = "."
    ''' <summary>
    ''' True only while digits are being typed. Results, operators and memory recall clear it so
    ''' that backspace cannot edit a computed value.
    ''' </summary>
    Private mAllowBackSpace As Boolean
    ''' <summary>
    ''' Holds the last mouse position in screen coordinates, used for dragging.
    ''' </summary>
    Private dragPoint As System.Drawing.Point
    ''' <summary>
    ''' Holds the press position in client coordinates, used only to decide whether the press is a
    ''' drag.
    ''' </summary>
    Private pressPoint As System.Drawing.Point

    ' ---------------------------------------------------------
    ' Subroutine CalcBS_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the BS button on the simple calculator.
    ' Removes the right-most character from the current display,
    ' and returns the resulting value to the user. If the result is
    ' empty or the character just removed was a minus sign (negation),
    ' then zero is returned.
    '------------------------------------------------------------------------

    Private Sub CalcBS_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Every key press hides the Calendar label that the Start area opens.
        CustomLabel30.Visible = False

        ' If backspace is allowed, remove highest digit from display.
        If mAllowBackSpace = True Then
            Dim displayValue As String
            displayValue = lDisplay.Text
            ' Backspacing a single character leaves "0", never an empty display. If "-5" loses its
            ' digit, the lone "-" is also turned into "0".
            If Len(displayValue) > 1 Then
                displayValue = Mid(displayValue, 1, Len(displayValue) - 1)
            Else
                displayValue = "0"
            End If
            If displayValue = "-" Then displayValue = "0"
            lDisplay.Text = displayValue
        End If
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine CalcCan_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Cancel button on the simple calculator.
    ' The calculator is reset, setting all variables and controls to
    ' their initial values.

    '                Calls
    '                Reset
    '------------------------------------------------------------------------

    Private Sub CalcCan_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        ' Reset the calculator.
        Reset()
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine CalcCE_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the CE button on the simple calculator.
    ' Clears the last number entered into the display and resets the
    ' display to enter a number the user wishes to correct.

    '                Sets
    '                mLastInput, lDisplay.Text, mOpFlag
    '------------------------------------------------------------------------

    Private Sub CalcCE_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        ' Ignore CE unless user has entered a number or operator.
        If mLastInput = Operation.Operand Then
            lDisplay.Text = "0"
        ElseIf mLastInput = Operation.Operator Then
            mOpFlag = mOpPrev
        End If

        ' Set last input to Clear Entry.
        mLastInput = Operation.CE
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine CalcRes_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of any of the algebreic operators on the
    ' simple calculator (+, -, *, and /). Calculates the result of the
    ' current mathematical operation in the calculator, and then prepares
    ' the calculator for the next calculation. If an error occurs in the
    ' calculation (cannot divide be zero), then a message is displayed
    ' to the user.

    '                Uses
    '                mOp1, mOp2, mOpFlag, mNumOps, mLastInput, mOpPrev

    '                Sets
    '                mOp1, mOp2, lDisplay.Text, mNumOps, mLastInput, mOpPrev,
    '                mOpFlag

    '------------------------------------------------------------------------

    Private Sub CalcRes_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        Dim chosen As CustomLabel
        chosen = sender
        mAllowBackSpace = False

        ' Calculate the current result if user has entered first operand.
        If mLastInput = Operation.Operand Then
            mNumOps = mNumOps + 1
        End If
        Select Case mNumOps
            Case 1
                ' Get first operand.
                mOp1 = Double.Parse(lDisplay.Text)
            Case 2
                ' Get (or re-get) the second operand.
                mOp2 = Double.Parse(lDisplay.Text)
                ' Compute current result.
                Select Case mOpFlag
                    Case "+"
                        mOp1 += mOp2
                    Case "-"
                        mOp1 -= mOp2
                    Case "*"
                        mOp1 = mOp1 * mOp2
                    Case "/"
                        ' On a zero divisor mOp1 is left as it was, and the display below shows
                        ' that unchanged value.
                        If mOp2 = 0 Then
                            MsgBox("Can't divide by zero!", , "Calculator")
                        Else
                            mOp1 = mOp1 / mOp2
                        End If
                    Case Else
                        ' No operator is pending (or only "="), so the new number starts afresh.
                        mOp1 = mOp2
                End Select
                lDisplay.Text = mOp1.ToString
                ' Allow for repeated calculations.
                mNumOps = 1
        End Select
        mLastInput = Operation.Operator
        ' The old operator is saved before it is overwritten so that CE, pressed right after an
        ' operator, can put it back.
        mOpPrev = mOpFlag
        ' These two keys are matched by Name because their Text is not the operator character;
        ' CustomLabel15 shows "x" and CustomLabel16 shows a Symbol-font glyph. Every other
        ' sender's Text is stored as the operator, so "=" from CustomLabel17 becomes mOpFlag, and
        ' on the next press the number typed after it is taken as the new first operand.
        If chosen.Name = "CustomLabel16" Then
            mOpFlag = "/"
        ElseIf chosen.Name = "CustomLabel15" Then
            mOpFlag = "*"
        Else
            ' Save the current operation.
            mOpFlag = chosen.Text
        End If
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine CalcSign_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the toggle sign button (+/-) on the
    ' simple calculator. Changes the sign of the current number
    ' in the display of the calculator.

    '                Uses
    '                mLastInput, mMinus

    '                Sets
    '                lDisplay.Text, mLastInput

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub CalcSign_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False


        ' Change sign only if user has entered a number.
        If mLastInput <> Operation.Operand Then
            lDisplay.Text = "0"
        Else
            With lDisplay
                If Mid(.Text, 1, 1) = mMinus Then
                    .Text = Mid(.Text, 2)
                Else
                    ' Negate (invert) the value.
                    If .Text <> "0" Then
                        .Text = mMinus & .Text
                    End If
                End If
            End With
        End If

        ' Save this as the last input type.
        mLastInput = Operation.Operand
    End Sub

    Private Sub Percent_Click()

        CustomLabel30.Visible = False


        ' Calculate the percent of the current number by firsting
        ' multiplying the second operand by the first and then dividing
        ' by 100.
        mAllowBackSpace = False

        ' Get the percent of the current number.
        If mLastInput = Operation.Operand Then
            mNumOps = mNumOps + 1
        End If
        Select Case mNumOps
            Case 1
                ' Get first operand.
                mOp1 = Double.Parse(lDisplay.Text)
            Case 2
                ' Get (or re-get) the second operand.
                mOp2 = Double.Parse(lDisplay.Text)
        End Select
        ' This uses the two stored operands. For example, 200 + 15 % gives mOp1 = 200 and mOp2 =
        ' 15, and 200 * 15 / 100 = 30. The result then counts as a typed operand, so a following
        ' operator uses it as mOp2 and mOp1 keeps the 200.
        lDisplay.Text = (mOp1 * mOp2 / 100).ToString
        mNumOps = 1
        mLastInput = Operation.Operand
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bInverse_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Invert button on the simple calculator.
    ' Calculates the reciprocal value of the current value in the display
    ' and returns the result to the user.

    '                Uses
    '                mNumOps, mOp1, mOp2, mLastInput

    '                Sets
    '                mOp1, mLastInput, lDisplay.Text, mNumOps,
    '                mAllowBackSpace

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub bInverse_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False


        mAllowBackSpace = False
        ' Calculate the reciprocal ("1/x") of the current operand.
        If mLastInput = Operation.Operand Then
            mNumOps = mNumOps + 1
        End If
        Select Case mNumOps
            Case 1
                ' Get first operand.
                mOp1 = Double.Parse(lDisplay.Text)
            Case 2
                ' Get (or re-get) the second operand.
                mOp2 = Double.Parse(lDisplay.Text)
        End Select
        lDisplay.Text = (1 / Double.Parse(lDisplay.Text)).ToString
        mNumOps = 1
        mAllowBackSpace = False
        mLastInput = Operation.Operand
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bSqrt_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the square root button on the
    ' simple calculator. Calculates the square root of the
    ' current value in the display and returns the result to
    ' the user.

    '                Uses
    '                mOp1, mOp2, mNumOps, mLastInput

    '                Sets
    '                mOp1, lDisplay.Text, mNumOps, mLastInput

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub bSqrt_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        mAllowBackSpace = False

        ' Calculate the square root of the current operand.
        If mLastInput = Operation.Operand Then
            mNumOps = mNumOps + 1
        End If
        Select Case mNumOps
            Case 1
                ' Get first operand.
                mOp1 = Double.Parse(lDisplay.Text)
            Case 2
                ' Get (or re-get) the second operand.
                mOp2 = Double.Parse(lDisplay.Text)
        End Select
        lDisplay.Text = Math.Sqrt(Double.Parse(lDisplay.Text)).ToString
        mNumOps = 1
        mLastInput = Operation.Operand
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine CalcNum_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of any of the numeric and decimal (.)
    ' buttons on the simple calculator. Calls FormatEditField
    ' to insert the character into the display.

    '                Uses
    '                mLastInput

    '                Sets
    '                mLastInput

    '                Calls
    '                FormatEditField
    '------------------------------------------------------------------------

    Private Sub CalcNum_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False


        ' Append the number to the number in the editing display field.
        mAllowBackSpace = True
        ' The first digit after an operator or a result replaces the display instead of being
        ' appended to it.
        If mLastInput <> Operation.Operand Then
            lDisplay.Text = "0"
        End If
        Dim lbl As Label = sender
        FormatEditField(lbl.Text)
        mLastInput = Operation.Operand
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine FormatEditField
    ' String NewChar

    ' Purpose
    ' Formats the current value in the display, adding the passed
    ' character to the value. Returns the new value to the display
    ' for the user to see.

    '                Uses
    '                Not applicable

    '                Sets
    '                Not applicable

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub FormatEditField(ByVal NewChar As String)

        'Gets the current display value
        Dim displayValue As String = lDisplay.Text

        ' Attempts to add the decimal value.
        If NewChar = mDecValue Then
            ' Only allow one decimal value.
            If InStr(displayValue, mDecValue) > 0 Then
                ' Don't add the decimal value.
                Exit Sub
            Else
                ' Add the decimal value.
                displayValue &= mDecValue
            End If
        ElseIf displayValue = "0" Then
            ' First character being inserted.
            displayValue = NewChar
        Else
            ' Add the number to any existing string.
            displayValue &= NewChar
        End If
        ' Check to see if font size should be reduced.
        If displayValue.Length > 24 Then
            lDisplay.Font = New Font("Microsoft Sans Serif", 14.75, FontStyle.Bold)
        Else
            lDisplay.Font = New Font("Microsoft Sans Serif", 18.75, FontStyle.Bold)
        End If
        lDisplay.Text = displayValue
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine Reset

    ' Purpose
    ' Resets the calculator to its original state, setting all
    ' variables and objects to their default values.

    '                Uses
    '                Not applicable

    '                Sets
    '                mOp1, mOp2, mNumOps, mLastInput, mOpFlag

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub Reset()

        mOp1 = 0
        mOp2 = 0
        mNumOps = 0
        mLastInput = Operation.None
        mOpFlag = ""
        mOpPrev = ""
        lDisplay.Text = "0"
        ' Backspace is enabled again so the fresh "0" can be edited.
        mAllowBackSpace = True
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bMPlus_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Memory Add (M+) button on the
    ' simple calculator. Adds the current value in the display
    ' to the value already in memory.

    '                Uses
    '                memoryValue, lDisplay.Text

    '                Sets
    '                memoryValue, lDisplay.Text

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub bMPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False


        ' Add the value in the editing display field to the memory value.
        memoryValue += Double.Parse(lDisplay.Text)
        ' The "M" indicator is shown after any write to memory, even a zero value. It is cleared
        ' only by MC.
        CustomLabel25.Text = "M"
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bMR_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Memory Recall (MR) button on the
    ' simple calculator. Places the value in memory into the current
    ' display for the user to use.

    '                Uses
    '                memoryValue, mLastInput, lDisplay.Text

    '                Sets
    '                mLastInput, lDisplay.Text

    '                Calls
    '                FormatEditField
    '------------------------------------------------------------------------

    Private Sub bMR_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        mAllowBackSpace = False
        ' Set the display to the value stored in memory.
        lDisplay.Text = "0"
        ' The recalled value goes through FormatEditField, so the same font-size rule applies to
        ' it.
        FormatEditField(memoryValue.ToString)
        ' Reset the last operation to an operand.
        mLastInput = Operation.Operand
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bMC_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Memory Clear (MC) button on the
    ' simple calculator. Resets memory to its default (empty) state.

    '                Uses
    '                Not applicable

    '                Sets
    '                memoryValue

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub bMC_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False

        CustomLabel25.Text = ""
        ' Reset the memory value.
        memoryValue = 0
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine bMS_Click
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the clicking of the Memory Store (MS) button on
    ' the the simple calculator. Stores the number shown in the
    ' current display into memory, overwriting any value that
    ' may have been in memory.

    '                Uses
    '                lDisplay.Text

    '                Sets
    '                memoryValue

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------

    Private Sub bMS_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        CustomLabel30.Visible = False


        ' Set the memory value to the value in the editing display field.
        CustomLabel25.Text = "M"
        memoryValue = Double.Parse(lDisplay.Text)
    End Sub

    ' ---------------------------------------------------------
    ' Subroutine Form1_Load
    ' Object sender
    ' Event e

    ' Purpose
    ' Handles the loading of the form. Does not do much.

    '                Uses
    '                Not applicable

    '                Sets
    '                Not applicable

    '                Calls
    '                Not applicable
    '------------------------------------------------------------------------
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim thisAssembly As Assembly = Assembly.GetEntryAssembly()
        Dim resourceName As String = thisAssembly.GetName().Name
        Dim resStream As Stream = thisAssembly.GetManifestResourceStream(resourceName & ".CalcNewWindow2.bmp")
        If Not resStream Is Nothing Then
            Dim newbmp As New Bitmap(resStream)
            ' The colour of pixel (1, 1) is treated as the background. Setting it as
            ' TransparencyKey leaves only the device-shaped bitmap visible. If the resource is
            ' missing, the plain rectangular form is shown instead.
            newbmp.MakeTransparent(newbmp.GetPixel(1, 1))
            Me.BackgroundImage = newbmp
            Me.TransparencyKey = newbmp.GetPixel(1, 1)
            resStream.Close()
        End If
        ' The clock is shown at once in the same format as on each tick.
        Timer1_Tick(sender, e)
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If Control.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            ' The drag is tracked in screen coordinates because client coordinates move with the
            ' form. Each move shifts the form by the difference from the last screen point.
            dragPoint = Me.PointToScreen(New System.Drawing.Point(e.X, e.Y))
            pressPoint = New System.Drawing.Point(e.X, e.Y)
            ' This box is where Paint draws "Start" at (86, 92). Pressing there toggles the
            ' Calendar and About labels, and pressing anywhere else on the form hides them.
            If (e.X > 82 And e.X < 140 And e.Y > 83 And e.Y < 118) Then
                CustomLabel30.Visible = Not CustomLabel30.Visible
                CustomLabel31.Visible = Not CustomLabel31.Visible
            Else
                CustomLabel30.Visible = False
                CustomLabel31.Visible = False
            End If
        End If
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' The form is dragged only when the press began above y = 84, the strip holding Start, the
        ' clock and the close key. pressPoint keeps the press position in client coordinates for this
        ' test.
        If pressPoint.Y < 84 And Control.MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            Dim oldpoint As System.Drawing.Point = dragPoint
            dragPoint = Me.PointToScreen(New System.Drawing.Point(e.X, e.Y))
            Try
                Me.Location = New System.Drawing.Point(Me.Left + (dragPoint.X - oldpoint.X), Me.Top + (dragPoint.Y - oldpoint.Y))
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Form1_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' The form is dimmed while another window has focus, and made opaque again on activation.
        Me.Opacity = 0.75
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Opacity = 1.0
    End Sub

    Private Sub Form1_Paint1(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim myFont As Font = New Font("Microsoft Sans Serif", 10.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ' "Start" is drawn at the spot that the MouseDown box tests for. Moving one without the
        ' other breaks the menu toggle.
        e.Graphics.DrawString("Start", myFont, Brushes.White, 86, 92)

        Dim newdate As String = System.DateTime.Now.ToLongDateString
        e.Graphics.DrawString(newdate, myFont, Brushes.White, 52, 459)
        myFont.Dispose()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The short time is shown without its AM/PM designator; "10:45 PM" becomes "10:45", and a
        ' 24-hour "22:45" is left whole.
        Dim newTime As String = System.DateTime.Now.ToString(System.Globalization.DateTimeFormatInfo.CurrentInfo.ShortTimePattern.Replace("tt", ""))
        newTime = newTime.Trim()
        Label2.Text = newTime
    End Sub

    Private Sub lDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lDisplay.Click
        CustomLabel30.Visible = False
    End Sub


    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        ' Typed digits and "." follow the same steps as CalcNum_Click. The display starts again
        ' from "0" when the previous input was not a number.
        If e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or _
        e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9" Or e.KeyChar = "." Then
            CustomLabel30.Visible = False
            mAllowBackSpace = True
            If mLastInput <> Operation.Operand Then
                lDisplay.Text = "0"
            End If
            FormatEditField(e.KeyChar)
            mLastInput = Operation.Operand
            e.Handled = True
        End If

        If e.KeyChar = "%" Then
            Percent_Click()
            e.Handled = True

        End If

        If e.KeyChar = "+" Then
            ' The "+" key is passed as the sender so that CalcRes_Click reads the operator from
            ' its Text, exactly as a mouse press would. The event argument is Nothing, which
            ' CalcRes_Click does not read.
            CalcRes_Click(CustomLabel13, Nothing)
            e.Handled = True
        End If

        If e.KeyChar = "-" Then
            CalcRes_Click(CustomLabel14, Nothing)
            e.Handled = True
        End If

        If e.KeyChar = "/" Then
            CalcRes_Click(CustomLabel16, Nothing)
            e.Handled = True
        End If

        If e.KeyChar = "*" Then
            CalcRes_Click(CustomLabel15, Nothing)
            e.Handled = True
        End If

        If e.KeyChar = "=" Then
            CalcRes_Click(CustomLabel17, Nothing)
            e.Handled = True
        End If

    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' This repeats the CalcBS_Click logic because the form handles the Backspace key itself.
        If e.KeyCode = Keys.Back Then

            CustomLabel30.Visible = False

            ' If backspace is allowed, remove highest digit from display.
            If mAllowBackSpace = True Then
                Dim displayValue As String
                displayValue = lDisplay.Text
                If Len(displayValue) > 1 Then
                    displayValue = Mid(displayValue, 1, Len(displayValue) - 1)
                Else
                    displayValue = "0"
                End If
                If displayValue = "-" Then displayValue = "0"
                lDisplay.Text = displayValue
                e.Handled = True
            End If
        ElseIf e.KeyCode = Keys.Space Then
            e.Handled = True
        End If

        ' Escape does the same full reset as the C key.
        If e.KeyCode = Keys.Escape Then
            Reset()
            e.Handled = True
        End If

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Enter is taken here and acts as "=". The key is then still passed on to the base
        ' handling.
        If keyData = Keys.Enter Then
            Me.CalcRes_Click(Me.CustomLabel17, Nothing)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub PictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' The icon moves down one pixel on enter and back up one on leave, so the two must stay
        ' paired.
        PictureBox1.Top = PictureBox1.Top + 1
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Top = PictureBox1.Top - 1
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Disposing the main form ends Application.Run, and so the program.
        Me.Dispose()
    End Sub

    Private Sub CustomLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CustomLabel1.MouseEnter, CustomLabel1.MouseLeave, CustomLabel2.MouseEnter, CustomLabel2.MouseLeave, _
        CustomLabel3.MouseEnter, CustomLabel3.MouseLeave, CustomLabel4.MouseEnter, CustomLabel4.MouseLeave, _
        CustomLabel5.MouseEnter, CustomLabel5.MouseLeave, CustomLabel6.MouseEnter, CustomLabel6.MouseLeave, _
        CustomLabel7.MouseEnter, CustomLabel7.MouseLeave, CustomLabel8.MouseEnter, CustomLabel8.MouseLeave, _
        CustomLabel9.MouseEnter, CustomLabel9.MouseLeave, CustomLabel10.MouseEnter, CustomLabel10.MouseLeave, _
        CustomLabel11.MouseEnter, CustomLabel11.MouseLeave, CustomLabel12.MouseEnter, CustomLabel12.MouseLeave, _
        CustomLabel13.MouseEnter, CustomLabel13.MouseLeave, CustomLabel14.MouseEnter, CustomLabel14.MouseLeave, _
        CustomLabel15.MouseEnter, CustomLabel15.MouseLeave, CustomLabel16.MouseEnter, CustomLabel16.MouseLeave, _
        CustomLabel17.MouseEnter, CustomLabel17.MouseLeave, CustomLabel18.MouseEnter, CustomLabel18.MouseLeave, _
        CustomLabel19.MouseEnter, CustomLabel19.MouseLeave, CustomLabel20.MouseEnter, CustomLabel20.MouseLeave, _
        CustomLabel21.MouseEnter, CustomLabel21.MouseLeave, CustomLabel22.MouseEnter, CustomLabel22.MouseLeave, _
        CustomLabel23.MouseEnter, CustomLabel23.MouseLeave, CustomLabel24.MouseEnter, CustomLabel24.MouseLeave, _
        CustomLabel25.MouseEnter, CustomLabel25.MouseLeave, CustomLabel26.MouseEnter, CustomLabel26.MouseLeave, _
        CustomLabel27.MouseEnter, CustomLabel27.MouseLeave, CustomLabel28.MouseEnter, CustomLabel28.MouseLeave, _
        CustomLabel29.MouseEnter, CustomLabel29.MouseLeave, CustomLabel30.MouseEnter, CustomLabel30.MouseLeave, _
        CustomLabel31.MouseEnter, CustomLabel31.MouseLeave, CustomLabel32.MouseEnter, CustomLabel32.MouseLeave

        ' BackColor and BackColor2 are swapped on both Enter and Leave, so each pair undoes
        ' itself. A handler that fires only one of them would leave the colours inverted.
        Dim chosen As CustomLabel
        chosen = sender
        Dim temp As Color = chosen.BackColor
        chosen.BackColor = chosen.BackColor2
        chosen.BackColor2 = temp
        chosen.Invalidate()

    End Sub

    Private Sub CustomLabel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomLabel29.MouseUp, CustomLabel23.MouseUp, CustomLabel22.MouseUp, CustomLabel21.MouseUp, CustomLabel20.MouseUp, CustomLabel19.MouseUp, CustomLabel18.MouseUp, CustomLabel17.MouseUp, CustomLabel16.MouseUp, CustomLabel15.MouseUp, CustomLabel14.MouseUp, CustomLabel13.MouseUp, CustomLabel11.MouseUp, CustomLabel12.MouseUp, CustomLabel10.MouseUp, CustomLabel9.MouseUp, CustomLabel8.MouseUp, CustomLabel7.MouseUp, CustomLabel6.MouseUp, CustomLabel5.MouseUp, CustomLabel4.MouseUp, CustomLabel3.MouseUp, CustomLabel2.MouseUp, CustomLabel1.MouseUp, CustomLabel28.MouseUp, CustomLabel27.MouseUp, CustomLabel26.MouseUp, CustomLabel24.MouseUp
        Dim chosen As CustomLabel
        chosen = sender
        ' MouseUp sets fixed colours instead of swapping, which restores the normal look after the
        ' green pressed state from MouseDown.
        chosen.BackColor = Color.FromArgb(0, 0, 160)
        chosen.BackColor2 = Color.FromArgb(192, 255, 255)
        chosen.Invalidate()
        If chosen.Name = "CustomLabel29" Then
            ' The small close key first closes an open Calendar or About panel, and closes the
            ' form only when no panel is showing.
            If CustomPanel1.Visible = True Then
                CustomPanel1.Visible = False
                CustomLabel32.Visible = False
            Else
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The keys act on MouseDown, not Click, so the action fires as soon as the key is pressed.
    ''' Dispatch is by control Name, so renaming a key in the designer silently disconnects it.
    ''' </summary>
    Private Sub CustomLabel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomLabel29.MouseDown, CustomLabel23.MouseDown, CustomLabel22.MouseDown, CustomLabel21.MouseDown, CustomLabel20.MouseDown, CustomLabel19.MouseDown, CustomLabel18.MouseDown, CustomLabel17.MouseDown, CustomLabel16.MouseDown, CustomLabel15.MouseDown, CustomLabel14.MouseDown, CustomLabel13.MouseDown, CustomLabel11.MouseDown, CustomLabel12.MouseDown, CustomLabel10.MouseDown, CustomLabel9.MouseDown, CustomLabel8.MouseDown, CustomLabel7.MouseDown, CustomLabel6.MouseDown, CustomLabel5.MouseDown, CustomLabel4.MouseDown, CustomLabel3.MouseDown, CustomLabel2.MouseDown, CustomLabel1.MouseDown, CustomLabel28.MouseDown, CustomLabel27.MouseDown, CustomLabel26.MouseDown, CustomLabel24.MouseDown
        Dim chosen As CustomLabel
        chosen = sender
        chosen.BackColor = Color.Green
        chosen.BackColor2 = Color.FromArgb(192, 255, 255)
        chosen.Invalidate()
        Select Case chosen.Name
            Case "CustomLabel28"
                CalcBS_Click(sender, e)
            Case "CustomLabel27"
                CalcCan_Click(sender, e)
            Case "CustomLabel26"
                CalcCE_Click(sender, e)
            Case "CustomLabel24"
                bMPlus_Click(sender, e)
            Case "CustomLabel23"
                bMS_Click(sender, e)
            Case "CustomLabel22"
                bMR_Click(sender, e)
            Case "CustomLabel21"
                bMC_Click(sender, e)
            Case "CustomLabel20"
                bSqrt_Click(sender, e)
            Case "CustomLabel19"
                Percent_Click()
            Case "CustomLabel18"
                bInverse_Click(sender, e)
            Case "CustomLabel17"
                CalcRes_Click(sender, e)
            Case "CustomLabel16"
                CalcRes_Click(sender, e)
            Case "CustomLabel15"
                CalcRes_Click(sender, e)
            Case "CustomLabel14"
                CalcRes_Click(sender, e)
            Case "CustomLabel13"
                CalcRes_Click(sender, e)
            Case "CustomLabel11"
                CalcSign_Click(sender, e)
            Case "CustomLabel12"
                CalcNum_Click(sender, e)
            Case "CustomLabel10"
                CalcNum_Click(sender, e)
            Case "CustomLabel9"
                CalcNum_Click(sender, e)
            Case "CustomLabel8"
                CalcNum_Click(sender, e)
            Case "CustomLabel7"
                CalcNum_Click(sender, e)
            Case "CustomLabel6"
                CalcNum_Click(sender, e)
            Case "CustomLabel5"
                CalcNum_Click(sender, e)
            Case "CustomLabel4"
                CalcNum_Click(sender, e)
            Case "CustomLabel3"
                CalcNum_Click(sender, e)
            Case "CustomLabel2"
                CalcNum_Click(sender, e)
            Case "CustomLabel1"
                CalcNum_Click(sender, e)
        End Select
    End Sub

    Private Sub CustomLabel30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomLabel30.Click
        ' Opens the panel with the calendar and its Enlarge key, hiding the About text.
        CustomPanel1.Visible = True
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        LinkLabel2.Visible = False
        MonthCalendar1.Visible = True
        CustomLabel32.Visible = True
    End Sub

    Private Sub CustomLabel31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomLabel31.Click
        ' Opens the same panel with the About text and hides the calendar and Enlarge key.
        CustomPanel1.Visible = True
        LinkLabel2.Visible = True
        LinkLabel2.Text = "My DELL AXIM" & vbCrLf & _
                           "CALCULATOR" & vbCrLf & vbCrLf & "Author: Jane Doe" & vbCrLf & _
                           "VB.NET 2003" & vbCrLf & "examplesoft" & vbCrLf & _
                           "© Copyright Jane Doe," & vbCrLf & "All Rights Reserved"
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        MonthCalendar1.Visible = False
        CustomLabel32.Visible = False

    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        ' Opens the site in a separate browser process. The popup labels are hidden afterwards.
        System.Diagnostics.Process.Start("IExplore", "http://www.examplesoft.example")
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        CustomLabel32.Visible = False
    End Sub

    Private Sub MonthCalendar1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MonthCalendar1.MouseDown
        ' Any press inside the panel area closes the popup labels.
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        CustomLabel32.Visible = False

    End Sub

    Private Sub LinkLabel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel2.MouseDown

        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        CustomLabel32.Visible = False
    End Sub

    Private Sub LinkLabel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel1.MouseDown
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        CustomLabel32.Visible = False
    End Sub

    Private Sub CustomPanel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomPanel1.MouseDown
        CustomLabel30.Visible = False
        CustomLabel31.Visible = False
        CustomLabel32.Visible = False
    End Sub

    Private Sub CustomLabel32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomLabel32.Click
        ' A new, modeless Form2 is created on each press, so several can be open at once.
        Dim newForm As Form2 = New Form2
        newForm.Show()
    End Sub

End Class

Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the forms as a user's mouse and keys do: through the controls' own event methods, and,
''' where a handler reads the real state of the pointer's buttons, through the real pointer.
''' </summary>
Module Drive

    ''' <summary>
    ''' Creates and shows Form1 as Form1.Main creates it.
    ''' </summary>
    Function OpenCalculator() As Form1
        Dim calculator As New Form1
        calculator.Show()
        Settle()
        Return calculator
    End Function

    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Presses and releases each key with the left button.
    ''' </summary>
    Sub Press(ByVal ParamArray keys() As CustomLabel)
        For Each key As CustomLabel In keys
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
            Raise(key, "OnMouseDown", e)
            Raise(key, "OnMouseUp", e)
        Next
    End Sub

    ''' <summary>
    ''' Presses the keys whose Text is each string in turn. The close key, also "x", is added to
    ''' the form before the multiply key, so the last match is taken.
    ''' </summary>
    Sub Tap(ByVal calculator As Form1, ByVal ParamArray texts() As String)
        For Each text As String In texts
            Press(calculator.Controls.OfType(Of CustomLabel)().Last(Function(key) key.Text = text))
        Next
    End Sub

    Sub TypeKeys(ByVal calculator As Form1, ByVal text As String)
        For Each c As Char In text
            Raise(calculator, "OnKeyPress", New KeyPressEventArgs(c))
        Next
    End Sub

    Sub KeyDown(ByVal calculator As Form1, ByVal key As Keys)
        Raise(calculator, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Sub PressEnter(ByVal calculator As Form1)
        GetType(Form1).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(calculator, New Object() {Keys.Enter})
    End Sub

    Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs xdotool on the X display at a point given in the form's client coordinates, then lets
    ''' the form handle what the pointer did.
    ''' </summary>
    Sub Pointer(ByVal form As Form, ByVal x As Integer, ByVal y As Integer, ByVal action As String)
        Dim screen As Point = form.PointToScreen(New Point(x, y))
        Process.Start("xdotool", String.Format("mousemove {0} {1} {2}", screen.X, screen.Y, action)).WaitForExit()
        Settle()
    End Sub

    Sub Settle()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

End Module

Imports System.IO

''' <summary>
''' The Start menu, its Calendar and About panel, the website link, the enlarged calendar and the
''' window's own close key and drag.
''' </summary>
Public Class WindowTests

    <Fact()> Public Sub StartBoxOpensTheCalendarAndAboutPanels()
        Using calculator As Form1 = OpenCalculator()
            ' The Start box at client point (100, 100) is clicked through the real pointer, which
            ' Pointer uses where a handler reads the pointer's real button state. The click shows
            ' the Calendar and About entries.
            Pointer(calculator, 100, 100, "click 1")
            Assert.True(calculator.CustomLabel30.Visible)
            Assert.True(calculator.CustomLabel31.Visible)
            ' Choosing Calendar shows the panel, the calendar and the key that opens the larger
            ' calendar, and hides the menu.
            Click(calculator.CustomLabel30)
            Assert.True(calculator.CustomPanel1.Visible)
            Assert.True(calculator.MonthCalendar1.Visible)
            Assert.True(calculator.CustomLabel32.Visible)
            Assert.False(calculator.CustomLabel30.Visible)
            ' About uses the same panel. It shows LinkLabel2 and hides the calendar and its key.
            Click(calculator.CustomLabel31)
            Assert.True(calculator.LinkLabel2.Visible)
            Assert.Contains("Author: Jane Doe", calculator.LinkLabel2.Text)
            Assert.False(calculator.MonthCalendar1.Visible)
            Assert.False(calculator.CustomLabel32.Visible)
        End Using
    End Sub

    <Fact()> Public Sub PressOutsideTheStartBoxHidesTheMenu()
        Using calculator As Form1 = OpenCalculator()
            Pointer(calculator, 100, 100, "click 1")
            ' A second click on the Start box shuts the menu again.
            Pointer(calculator, 100, 100, "click 1")
            Assert.False(calculator.CustomLabel30.Visible)
            Pointer(calculator, 100, 100, "click 1")
            ' With the menu open, a click at (150, 500), outside the Start box, hides it.
            Pointer(calculator, 150, 500, "click 1")
            Assert.False(calculator.CustomLabel31.Visible)
        End Using
    End Sub

    <Fact()> Public Sub WebsiteLinkStartsTheBrowserOnPath()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim opened As String = Path.Combine(folder, "opened")
        ' A shell script under the program name the link starts writes its first argument to
        ' "opened". Placed first on PATH, it lets the test read the launched address without a
        ' browser.
        File.WriteAllText(Path.Combine(folder, "IExplore"), "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & "'" & vbLf)
        ' The script must be executable before Process.Start can run it by name from PATH.
        Process.Start("chmod", "+x " & Path.Combine(folder, "IExplore")).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' PATH is process-wide, so the Finally block restores it.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Using calculator As Form1 = OpenCalculator()
                Click(calculator.CustomLabel31)
                Click(calculator.LinkLabel1)
                ' The launch runs in another process, so the test polls up to 50 times at 100 ms,
                ' for 5 seconds in all.
                For i As Integer = 1 To 50
                    If File.Exists(opened) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                ' echo adds a newline, which Trim removes.
                Assert.Equal("http://www.examplesoft.example", File.ReadAllText(opened).Trim())
            End Using
        Finally
            ' Runs even when an assertion fails, so later tests see the old PATH and no leftover
            ' folder.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact()> Public Sub EnlargeOpensACalendarWhoseMenusSetTheMonths()
        Using calculator As Form1 = OpenCalculator()
            Click(calculator.CustomLabel30)
            Click(calculator.CustomLabel32)
            ' Single fails unless the key opened exactly one Form2.
            Using calendar As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
                Settle()
                ' Item n of both menu lists should give months(n) as columns by rows, from 1 x 1
                ' up to 4 x 3.
                Dim shows() As MenuItem = {calendar.MenuItem2, calendar.MenuItem3, calendar.MenuItem4, calendar.MenuItem5, calendar.MenuItem6}
                Dim tops() As MenuItem = {calendar.MenuItem7, calendar.MenuItem8, calendar.MenuItem9, calendar.MenuItem10, calendar.MenuItem11}
                Dim months() As Size = {New Size(1, 1), New Size(2, 1), New Size(2, 2), New Size(3, 2), New Size(4, 3)}
                Assert.Equal({True, False, False, False, False}, shows.Select(Function(item) item.Checked))
                For Each items() As MenuItem In {shows, tops}
                    ' Each list is walked from last to first, so every click moves away from the
                    ' previous choice. Choosing from either list must set the matching dimensions
                    ' and check only the matching item in shows.
                    For chosen As Integer = 4 To 0 Step -1
                        Dim i As Integer = chosen
                        items(i).PerformClick()
                        Assert.Equal(months(i), calendar.MonthCalendar1.CalendarDimensions)
                        Assert.Equal(Enumerable.Range(0, 5).Select(Function(n) n = i), shows.Select(Function(item) item.Checked))
                    Next
                Next
            End Using
        End Using
    End Sub

    <Fact()> Public Sub CloseKeyClosesThePanelFirstThenTheForm()
        ' Not in a Using block, because the second press disposes the form.
        Dim calculator As Form1 = OpenCalculator()
        Click(calculator.CustomLabel30)
        ' The first press on the close key hides the open panel and its key but keeps the form.
        Press(calculator.CustomLabel29)
        Assert.False(calculator.CustomPanel1.Visible)
        Assert.False(calculator.CustomLabel32.Visible)
        Assert.True(calculator.Visible)
        ' A form opened with Show is disposed when it closes.
        Press(calculator.CustomLabel29)
        Assert.True(calculator.IsDisposed)
    End Sub

    <Fact()> Public Sub DragOnTheTopStripMovesTheForm()
        Using calculator As Form1 = OpenCalculator()
            Dim start As Point = calculator.Location
            ' Pressing at (150, 40) in the top strip and releasing at (190, 70) moves the form by
            ' the pointer's offset, (40, 30).
            Pointer(calculator, 150, 40, "mousedown 1")
            Pointer(calculator, 190, 70, "mouseup 1")
            Assert.Equal(New Point(start.X + 40, start.Y + 30), calculator.Location)
            start = calculator.Location
            ' The same drag lower on the form, at y = 500, must leave it where it is.
            Pointer(calculator, 150, 500, "mousedown 1")
            Pointer(calculator, 190, 530, "mouseup 1")
            Assert.Equal(start, calculator.Location)
        End Using
    End Sub

End Class

' Switches the month calendar among five fixed grid layouts (1×1, 2×1, 2×2, 3×2, 4×3 months), each
' reachable from two menu items. Each layout shrinks the font as the grid grows, from 42 down to
' 12 points, and sets a matching window size. The handler checks its first menu item so the
' current layout is marked. Any resize of the form clears all five checks.
Partial Public Class Form2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Month Calendar Handler"

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click, MenuItem7.Click
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.MonthCalendar1.Font = New Font("Microsoft Sans Serif", 42, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Size = New System.Drawing.Size(830, 720)
        ' Setting Size above raises Resize, which clears every check, so marking this item must
        ' come after the resize or it would be wiped.
        Me.MenuItem2.Checked = True
     
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click, MenuItem8.Click

        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(2, 1)
        Me.MonthCalendar1.Font = New Font("Microsoft Sans Serif", 26, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Size = New System.Drawing.Size(1038, 471)
        MenuItem3.Checked = True

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click, MenuItem9.Click
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(2, 2)
        Me.MonthCalendar1.Font = New Font("Microsoft Sans Serif", 21, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Size = New System.Drawing.Size(856, 715)
        MenuItem4.Checked = True
    End Sub
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click, MenuItem10.Click
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(3, 2)
        Me.MonthCalendar1.Font = New Font("Microsoft Sans Serif", 16.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Size = New System.Drawing.Size(1010, 601)
        MenuItem5.Checked = True
    End Sub

    ''' <summary>
    ''' The 4×3 grid shows twelve months at once, so it uses the smallest font (12 points) to fit
    ''' the 1010×693 window.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click, MenuItem11.Click
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(4, 3)
        Me.MonthCalendar1.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Size = New System.Drawing.Size(1010, 693)
        MenuItem6.Checked = True
    End Sub

    ''' <summary>
    ''' Because a manual resize no longer matches any preset layout, no preset stays marked. The
    ''' menu handlers also pass through here before they set their own check.
    ''' </summary>
    Private Sub Form2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.MenuItem2.Checked = False
        Me.MenuItem3.Checked = False
        Me.MenuItem4.Checked = False
        Me.MenuItem5.Checked = False
        Me.MenuItem6.Checked = False

    End Sub


#End Region

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the check mark is set here; the calendar layout and size stay as they were at load.
        MenuItem2.Checked = True

    End Sub
End Class

''' <summary>
''' Each corner is one bit: TopLeft 1, TopRight 2, BottomLeft 4, BottomRight 8. The combined names
''' are OR'ed bits, for example 5 = 1 Or 4 (TopLeft_BottomLeft).
''' </summary>
<Flags()> _
Public Enum CornerCurveMode
    None = 0
    TopLeft = 1
    TopRight = 2
    TopLeft_TopRight = 3
    BottomLeft = 4
    TopLeft_BottomLeft = 5
    TopRight_BottomLeft = 6
    TopLeft_TopRight_BottomLeft = 7
    BottomRight = 8
    BottomRight_TopLeft = 9
    BottomRight_TopRight = 10
    BottomRight_TopLeft_TopRight = 11
    BottomRight_BottomLeft = 12
    BottomRight_TopLeft_BottomLeft = 13
    BottomRight_TopRight_BottomLeft = 14
    All = 15
End Enum

''' <summary>
''' These are plain sequential values, not bits, so OR'ing them gives another member: Vertical Or
''' ForwardDiagonal is 3, BackwardDiagonal.
''' </summary>
Public Enum LinearGradientMode
    Horizontal = 0
    Vertical = 1
    ForwardDiagonal = 2
    BackwardDiagonal = 3
    None = 4
End Enum

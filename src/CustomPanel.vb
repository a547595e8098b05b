Imports System.Drawing.Drawing2D
''' <summary>
''' A panel drawn as a rounded face: a gradient from BackColor to BackColor2 in the GradientMode
''' direction, corners rounded by Curvature and a border in BorderColor. CustomLabel draws its
''' face through the same PaintFace.
''' </summary>
Public Class CustomPanel
    Inherits Panel

    Public Property BackColor2 As Color
    Public Property BorderColor As Color
    Public Property Curvature As Integer
    Public Property GradientMode As LinearGradientMode
    ''' <summary>
    ''' Kept from the base Panel, which would draw a square frame around the rounded border.
    ''' </summary>
    Public Shadows Property BorderStyle As BorderStyle

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        PaintFace(Me, e.Graphics, BackColor2, BorderColor, Curvature, GradientMode, BorderStyle)
    End Sub

    ''' <summary>
    ''' Paints the corners outside the rounded face in the parent's colour, fills the face (with
    ''' BackColor alone when the mode is None) and draws the border unless BorderStyle is None.
    ''' </summary>
    Friend Shared Sub PaintFace(ByVal face As Control, ByVal g As Graphics, ByVal backColor2 As Color, ByVal borderColor As Color, _
                                ByVal curvature As Integer, ByVal mode As LinearGradientMode, ByVal border As BorderStyle)
        Dim bounds As Rectangle = face.ClientRectangle
        If Not face.Parent Is Nothing Then g.Clear(face.Parent.BackColor)
        bounds.Width -= 1
        bounds.Height -= 1
        ' The arcs cannot be wider than the face itself.
        Dim diameter As Integer = Math.Min(2 * curvature, Math.Min(bounds.Width, bounds.Height))
        Dim path As New GraphicsPath
        If diameter > 0 Then
            path.AddArc(bounds.Left, bounds.Top, diameter, diameter, 180, 90)
            path.AddArc(bounds.Right - diameter, bounds.Top, diameter, diameter, 270, 90)
            path.AddArc(bounds.Right - diameter, bounds.Bottom - diameter, diameter, diameter, 0, 90)
            path.AddArc(bounds.Left, bounds.Bottom - diameter, diameter, diameter, 90, 90)
            path.CloseFigure()
        Else
            path.AddRectangle(bounds)
        End If
        Dim fill As Brush
        If mode = LinearGradientMode.None Then
            fill = New SolidBrush(face.BackColor)
        Else
            ' The project's modes share their values with the Drawing2D modes.
            fill = New LinearGradientBrush(bounds, face.BackColor, backColor2, CType(mode, Drawing2D.LinearGradientMode))
        End If
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.FillPath(fill, path)
        If border <> BorderStyle.None Then
            Using pen As New Pen(borderColor)
                g.DrawPath(pen, path)
            End Using
        End If
        fill.Dispose()
        path.Dispose()
    End Sub
End Class

''' <summary>
''' A key or label drawn as a rounded gradient face (see CustomPanel.PaintFace) with its image from
''' ImageList at ImageAlign and its Text in its Font, ForeColor and TextAlign. The text is drawn
''' here because a plain Label under Mono leaves out text taller than the label.
''' </summary>
Public Class CustomLabel
    Inherits Label

    Public Property BackColor2 As Color
    Public Property BorderColor As Color
    Public Property Curvature As Integer
    Public Property GradientMode As LinearGradientMode
    ''' <summary>
    ''' Kept from the base Label, which would draw a square frame around the rounded border.
    ''' </summary>
    Public Shadows Property BorderStyle As BorderStyle

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        CustomPanel.PaintFace(Me, e.Graphics, BackColor2, BorderColor, Curvature, GradientMode, BorderStyle)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Not Image Is Nothing Then
            e.Graphics.DrawImage(Image, Place(Image.Size, ImageAlign))
        End If
        Dim brush As New SolidBrush(ForeColor)
        e.Graphics.DrawString(Text, Font, brush, Place(e.Graphics.MeasureString(Text, Font), TextAlign))
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Returns where a thing of the given size starts when it is aligned in the label.
    ''' </summary>
    Private Function Place(ByVal size As SizeF, ByVal align As ContentAlignment) As PointF
        Dim x As Single = 0
        Dim y As Single = 0
        If (align And (ContentAlignment.TopCenter Or ContentAlignment.MiddleCenter Or ContentAlignment.BottomCenter)) <> 0 Then
            x = (Width - size.Width) / 2
        ElseIf (align And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then
            x = Width - size.Width
        End If
        If align >= ContentAlignment.BottomLeft Then
            y = Height - size.Height
        ElseIf align >= ContentAlignment.MiddleLeft Then
            y = (Height - size.Height) / 2
        End If
        Return New PointF(x, y)
    End Function
End Class

' Stand-in for the outside SlideUI control library: how its controls place their text.
Friend Module TextFormat
    ''' <summary>Draws the text inside the rectangle with the given alignments, wrapping at its width.</summary>
    Friend Sub DrawText(graphics As Graphics, text As String, font As Font, color As Color, area As Rectangle, horizontal As HorizontalAlignment, vertical As VerticalAlignment)
        Using format As New StringFormat(), brush As New SolidBrush(color)
            Select Case horizontal
                Case HorizontalAlignment.Center : format.Alignment = StringAlignment.Center
                Case HorizontalAlignment.Right : format.Alignment = StringAlignment.Far
            End Select
            If vertical = VerticalAlignment.Center Then format.LineAlignment = StringAlignment.Center
            graphics.DrawString(text, font, brush, area, format)
        End Using
    End Sub
End Module

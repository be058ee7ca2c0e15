' Stand-in for the outside SlideUI control library: one list row, its Text over its SecondaryText.
Public Class UIListItem
    Inherits Panel

    Private secondary As String = ""

    Public Property BackEndColorSelected As Color
    Public Property BackStartColorSelected As Color
    Public Property BottomBorderColor As Color = Color.Gainsboro
    Public Property Buffering As Boolean
    Public Property ColorScheme As UIColorSchemesCustom
    Public Property GroupArrowColor As Color
    Public Property GroupArrowColorSelected As Color
    Public Property IconPosition As UIListItemIconPosition
    Public Property IconQVGA As Image
    Public Property IconSize As Size
    Public Property IconTransparent As Boolean
    Public Property IconTransparentColor As Color
    Public Property IconVGA As Image
    Public Property IconVisible As Boolean
    Public Property InheritParentSettings As Boolean
    Public Property IsGroup As Boolean
    Public Property IsSelected As Boolean
    Public Property ItemStyle As UIListItemStyle
    Public Property SecondaryTextColor As Color = SystemColors.GrayText
    Public Property SecondaryTextColorSelected As Color
    Public Property SecondaryTextFont As Font = DefaultFont
    Public Property TextColor As Color = SystemColors.WindowText
    Public Property TextColorSelected As Color
    Public Property TextFont As Font = DefaultFont
    Public Property UseGradient As Boolean
    Public Property VirtualBufferRendered As Boolean
    Public Property WordWrap As Boolean

    Public Property SecondaryText As String
        Get
            Return secondary
        End Get
        Set(value As String)
            secondary = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using brush As New SolidBrush(TextColor), secondaryBrush As New SolidBrush(SecondaryTextColor), border As New Pen(BottomBorderColor)
            e.Graphics.DrawString(Text, TextFont, brush, 4, 2)
            e.Graphics.DrawString(SecondaryText, SecondaryTextFont, secondaryBrush, 4, 2 + TextFont.Height)
            e.Graphics.DrawLine(border, 0, Height - 1, Width, Height - 1)
        End Using
    End Sub
End Class

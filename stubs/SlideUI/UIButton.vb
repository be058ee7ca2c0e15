' Stand-in for the outside SlideUI control library: a push button drawn in its normal colours.
Public Class UIButton
    Inherits Button

    Public Property ClickedBorderColor As Color
    Public Property ClickedEndColor As Color
    Public Property ClickedForeColor As Color
    Public Property ClickedStartColor As Color
    Public Property ColorScheme As UIColorSchemesCustom
    Public Property CornerRadius As Integer
    Public Property GradientButton As Boolean
    Public Property HideClickedBg As Boolean
    Public Property HideNormalBg As Boolean
    Public Property NormalBorderColor As Color
    Public Property NormalEndColor As Color
    Public Property TextHorizontalAlignment As HorizontalAlignment
    Public Property TextPadding As Integer
    Public Property TextVerticalAlignment As VerticalAlignment
    Public Property Transparent As Boolean
    Public Property VirtualBufferRendered As Boolean

    Public Property NormalStartColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property

    Public Property NormalForeColor As Color
        Get
            Return ForeColor
        End Get
        Set(value As Color)
            ForeColor = value
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using border As New Pen(NormalBorderColor)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        DrawText(e.Graphics, Text, Font, ForeColor, ClientRectangle, TextHorizontalAlignment, TextVerticalAlignment)
    End Sub
End Class

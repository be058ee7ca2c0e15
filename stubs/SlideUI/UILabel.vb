' Stand-in for the outside SlideUI control library: text drawn with a horizontal and a vertical
' alignment, wrapped to the control's width.
Public Class UILabel
    Inherits Control

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property TextAlign As HorizontalAlignment
    Public Property VerticalAlign As VerticalAlignment
    Public Property Shadow As Boolean
    Public Property ShadowColor As Color
    Public Property ShadowPosition As ShadowPositions
    Public Property Transparent As Boolean
    Public Property VirtualBufferRendered As Boolean

    Public Property DoubleBuffer As Boolean
        Get
            Return DoubleBuffered
        End Get
        Set(value As Boolean)
            DoubleBuffered = value
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        DrawText(e.Graphics, Text, Font, ForeColor, ClientRectangle, TextAlign, VerticalAlign)
    End Sub
End Class

' Stand-in for the outside SlideUI control library: a scrolling list whose items stack from the top.
' The item colours and fonts are kept here as the designer sets them; each item draws with its own.
Public Class UIList
    Inherits Panel

    Public Property AnimatedScroll As Boolean
    Public Property BackEndColorSelected As Color
    Public Property BackStartColorSelected As Color
    Public Property BottomBorderColor As Color
    Public Property ColorScheme As UIColorSchemesCustom
    Public Property GroupArrowColor As Color
    Public Property GroupArrowColorSelected As Color
    Public Property IconSize As Size
    Public Property IconVisible As Boolean
    Public Property ItemStyle As UIListItemStyle
    Public Property MultiSelect As Boolean
    Public Property NotifyParent As Boolean
    Public Property RenderToParent As Boolean
    Public Property ScrollBarAlwaysVisible As Boolean
    Public Property ScrollBarBackColor As Color
    Public Property ScrollBarHandleColor As Color
    Public Property ScrollBarVisible As Boolean
    Public Property SecondaryTextColor As Color
    Public Property SecondaryTextColorSelected As Color
    Public Property SecondaryTextFont As Font
    Public Property SlideDirection As UISlideDirections
    Public Property TextColor As Color
    Public Property TextColorSelected As Color
    Public Property TextFont As Font
    Public Property UseGradient As Boolean
    Public Property VirtualBuffering As Boolean
    Public Property VirtualBufferRendered As Boolean
End Class

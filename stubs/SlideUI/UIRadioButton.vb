' Stand-in for the outside SlideUI control library: a radio button.
Public Class UIRadioButton
    Inherits RadioButton

    Public Property ColorScheme As UIColorSchemes
    Public Property Transparent As Boolean
    Public Property VirtualBufferRendered As Boolean
End Class

' Stand-in for the outside SlideUI control library: a plain panel.
Public Class UIPanel
    Inherits Panel

    Public Property VirtualBufferRendered As Boolean
End Class

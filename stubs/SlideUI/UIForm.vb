' Stand-in for the outside SlideUI control library: the form that the program's window derives from.
Public Class UIForm
    Inherits Form
End Class

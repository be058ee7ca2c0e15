' Stand-in for the outside SlideUI control library: a picture shown as the control's background.
Public Class UIPictureBox
    Inherits Control

    Private mode As UIBackgroundImageDisplayModes

    Public Property VirtualBufferRendered As Boolean

    Public Property BackgroundImageDisplayMode As UIBackgroundImageDisplayModes
        Get
            Return mode
        End Get
        Set(value As UIBackgroundImageDisplayModes)
            mode = value
            BackgroundImageLayout = If(value = UIBackgroundImageDisplayModes.Tile, ImageLayout.Tile, ImageLayout.Center)
        End Set
    End Property
End Class

' Stand-in for the outside SlideUI control library: holds the pages and shows one at a time.
' The sliding and fading animations are not drawn; the chosen page simply appears.
Public Class UIPages
    Inherits Panel

    Private index As Integer
    Private page As Integer = -1

    Public Property AnimationSpeed As Integer
    Public Property Transition As UITransitions

    ''' <summary>The page on show, by its place among the pages.</summary>
    Public Property SelectedIndex As Integer
        Get
            Return index
        End Get
        Set(value As Integer)
            index = value
            For Each shown As Control In Controls
                shown.Visible = (Controls.GetChildIndex(shown) = value)
            Next
        End Set
    End Property

    ''' <summary>The page to move to; -1, as the designer leaves it, moves nowhere.</summary>
    Public Property SelectedPage As Integer
        Get
            Return page
        End Get
        Set(value As Integer)
            page = value
            If value >= 0 Then SelectedIndex = value
        End Set
    End Property

    Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        e.Control.Dock = DockStyle.Fill
        e.Control.Visible = (Controls.GetChildIndex(e.Control) = index)
    End Sub
End Class

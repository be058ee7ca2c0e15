<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' Set by the form itself: lin is the language code, dir the program's folder, ric the photo on
    ''' show and riso the screen class ("bassa" or "alta"). Each stays Nothing until it is set.
    ''' </summary>
    Public lin, dir, ric, riso As String

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent runs, so nothing may touch
    ''' the controls before this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer and managed objects must not
        ' be touched. The container may never have been created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiListItem22 As SlideUI.UIListItem
    Friend WithEvents UiListItem23 As SlideUI.UIListItem
    Friend WithEvents UiListItem24 As SlideUI.UIListItem
End Class

' Stand-in for DevComponents DotNetBar Flyout: Show makes its Content control visible and brings
' it to the front; Close hides it again.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls
    Public Enum eFlyoutCloseMode
        Manual
        ParentFormDeactivate
        ClickOutside
        TargetControlLostFocus
        TargetControlHidden
        All
    End Enum

    Public Enum eFlyoutDisplayMode
        Manual
        MouseClick
        MouseHover
    End Enum

    Public Class Flyout
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property BackColor As Color
        Public Property CloseMode As eFlyoutCloseMode
        Public Property DisplayMode As eFlyoutDisplayMode
        Public Property DropShadow As Boolean
        Public Property Content As Control
        Public Property TargetControl As Control

        ''' <summary>
        ''' DotNetBar's Flyout shows Content in its own pop-up, but this stub only unhides it in
        ''' place.
        ''' </summary>
        Public Sub Show()
            If Content Is Nothing Then Exit Sub
            Content.Visible = True
            Content.BringToFront()
        End Sub

        Public Sub Close()
            If Content IsNot Nothing Then Content.Visible = False
        End Sub
    End Class
End Namespace

' Stand-in for DevComponents DotNetBar BaseItem: each item of a Bar or ItemContainer gives the
' control that shows it there.
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Partial Public Class BaseItem
        Friend Overridable Function eBarControl() As Control
            Return Nothing
        End Function
    End Class

    ' The items of a Bar or ItemContainer; AddRange also places their controls in the owner.
    Public Class SubItemsCollection
        Inherits System.Collections.Generic.List(Of BaseItem)

        Private ReadOnly _owner As Control

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Overloads Sub AddRange(items As BaseItem())
            MyBase.AddRange(items)
            For Each item As BaseItem In items
                Dim c As Control = item.eBarControl()
                If c IsNot Nothing Then _owner.Controls.Add(c)
            Next
        End Sub
    End Class
End Namespace

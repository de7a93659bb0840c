' Stand-in for Syncfusion Essential Studio: ImageListAdv, a component holding a list of images.
Imports System.Drawing

Namespace Syncfusion.Windows.Forms.Tools
    Public Class ImageListAdv
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Images As New System.Collections.Generic.List(Of Image)
    End Class
End Namespace

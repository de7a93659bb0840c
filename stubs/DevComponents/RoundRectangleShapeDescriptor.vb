' Stand-in for DevComponents DotNetBar: RoundRectangleShapeDescriptor and the ButtonItem settings
' (size, image placement, shape) that the designer writes; they change nothing here.
Imports System.Drawing

Namespace DevComponents.DotNetBar
    Public Enum eButtonImageListSelection
        NotSet
        Default16
        Medium
        Large
    End Enum

    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum

    Public Class RoundRectangleShapeDescriptor
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub

        Public ReadOnly Property CornerSize As Integer
    End Class

    Partial Public Class ButtonItem
        Public Property FixedSize As Size
        Public Property ImageFixedSize As Size
        Public Property ImageListSizeSelection As eButtonImageListSelection
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ImagePosition As eImagePosition
        Public Property Shape As RoundRectangleShapeDescriptor
    End Class
End Namespace

' Stand-in for DevComponents DotNetBar LabelItem: an empty label in its Bar.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Class LabelItem
        Inherits BaseItem

        Private ReadOnly _label As New Label With {.AutoSize = True}

        ''' <summary>
        ''' BackColor is only stored, whereas DotNetBar's LabelItem paints with it.
        ''' </summary>
        Public Property BackColor As Color
        Public Property ItemAlignment As eItemAlignment
        Public Property SingleLineColor As Color

        Public Property Name As String
            Get
                Return _label.Name
            End Get
            Set(value As String)
                _label.Name = value
            End Set
        End Property

        Friend Overrides Function eBarControl() As Control
            Return _label
        End Function
    End Class
End Namespace

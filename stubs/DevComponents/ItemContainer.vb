' Stand-in for DevComponents DotNetBar ItemContainer: a strip that shows its sub-items side by side.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Class ItemContainer
        Inherits BaseItem

        Private ReadOnly _strip As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = New Padding(0)}

        Public Sub New()
            SubItems = New SubItemsCollection(_strip)
        End Sub

        Public ReadOnly Property SubItems As SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleMouseOverStyle As New ElementStyle
        ''' <summary>
        ''' BeginGroup draws no separator in this stub, while DotNetBar starts a new group with one.
        ''' </summary>
        Public Property BeginGroup As Boolean

        Public Property Name As String
            Get
                Return _strip.Name
            End Get
            Set(value As String)
                _strip.Name = value
            End Set
        End Property

        ' A fixed size makes an empty spacer of that width.
        Public Property FixedSize As Size
            Get
                Return _strip.MinimumSize
            End Get
            Set(value As Size)
                _strip.MinimumSize = value
            End Set
        End Property

        Friend Overrides Function eBarControl() As Control
            Return _strip
        End Function
    End Class
End Namespace

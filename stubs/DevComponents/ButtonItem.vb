' Stand-in for DevComponents DotNetBar ButtonItem: shown in its Bar as a flat Button of the same
' Name with its icon or image; a click on it raises Click.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Partial Public Class ButtonItem
        Public Event Click As EventHandler

        Private ReadOnly _button As New Button With {.FlatStyle = FlatStyle.Flat, .Size = New Size(36, 36), .Margin = New Padding(1)}
        Private _icon As Icon

        Public Sub New()
            _button.FlatAppearance.BorderSize = 1
            AddHandler _button.Click, Sub() RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String
            Get
                Return _button.Name
            End Get
            Set(value As String)
                _button.Name = value
            End Set
        End Property

        ''' <summary>
        ''' Text and ItemAlignment are only stored here: the button shows no text and stays in line,
        ''' unlike DotNetBar's ButtonItem.
        ''' </summary>
        Public Property Text As String

        Public Property ItemAlignment As eItemAlignment

        Public Property Enabled As Boolean
            Get
                Return _button.Enabled
            End Get
            Set(value As Boolean)
                _button.Enabled = value
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                _button.Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _button.Image
            End Get
            Set(value As Image)
                _button.Image = value
            End Set
        End Property

        Friend Overrides Function eBarControl() As Control
            Return _button
        End Function
    End Class
End Namespace

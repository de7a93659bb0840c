' Stand-in for DevComponents DotNetBar TextBoxItem: a TextBox of the same Name in its Bar; its
' Text, TextChanged, Enabled and Focus are the box's.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Class TextBoxItem
        Inherits BaseItem

        Public Event TextChanged As EventHandler

        Private ReadOnly _box As New TextBox With {.Margin = New Padding(3, 8, 3, 3)}

        Public Sub New()
            AddHandler _box.TextChanged, Sub(s, e) RaiseEvent TextChanged(Me, e)
        End Sub

        ''' <summary>
        ''' WatermarkColor is only stored, whereas DotNetBar's TextBoxItem draws its watermark text
        ''' in it.
        ''' </summary>
        Public Property WatermarkColor As Color

        Public Property Name As String
            Get
                Return _box.Name
            End Get
            Set(value As String)
                _box.Name = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                _box.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _box.Enabled
            End Get
            Set(value As Boolean)
                _box.Enabled = value
            End Set
        End Property

        Public Property TextBoxWidth As Integer
            Get
                Return _box.Width
            End Get
            Set(value As Integer)
                _box.Width = value
            End Set
        End Property

        Public Sub Focus()
            _box.Focus()
        End Sub

        Friend Overrides Function eBarControl() As Control
            Return _box
        End Function
    End Class
End Namespace

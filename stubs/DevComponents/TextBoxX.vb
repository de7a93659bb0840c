' Stand-in for DevComponents DotNetBar TextBoxX, its custom buttons: ButtonCustom and
' ButtonCustom2 show as small buttons at the right end of the box once made Visible, and a click
' on one raises ButtonCustomClick or ButtonCustom2Click.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls
    Partial Public Class TextBoxX
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public ReadOnly Property ButtonCustom As InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As InputButtonSettings
        Public Property DisabledBackColor As Color
        Public Property WatermarkEnabled As Boolean
        Public Property WatermarkFont As Font
        Public Property WatermarkText As String

        Public Sub New()
            ButtonCustom = New InputButtonSettings(Me, "ButtonCustom", Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            ButtonCustom2 = New InputButtonSettings(Me, "ButtonCustom2", Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
        End Sub
    End Class

    ' One of the box's buttons: a Button named after the setting, docked at the box's right end.
    Public Class InputButtonSettings
        Private ReadOnly _button As Button
        Private _visible As Boolean

        Friend Sub New(owner As TextBoxX, name As String, onClick As Action)
            _button = New Button With {.Name = name, .Dock = DockStyle.Right, .Width = 20, .Visible = False,
                                       .FlatStyle = FlatStyle.Flat, .Cursor = Cursors.Default, .Text = If(name = "ButtonCustom", "…", "×")}
            AddHandler _button.Click, Sub() onClick()
            owner.Controls.Add(_button)
        End Sub

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _button.Visible = value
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
    End Class
End Namespace

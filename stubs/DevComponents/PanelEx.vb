' Stand-in for DevComponents DotNetBar: PanelEx, a plain Panel whose Style (ItemStyle) settings
' from the designer are kept; the first back colour paints the panel.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Enum eBorderType
        None
        SingleLine
        DoubleLine
    End Enum

    Public Class ColorEx
        Private ReadOnly _onChange As Action(Of Color)
        Private _color As Color

        Friend Sub New(Optional onChange As Action(Of Color) = Nothing)
            _onChange = onChange
        End Sub

        Public Property ColorSchemePart As eColorSchemePart

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                If _onChange IsNot Nothing Then _onChange(value)
            End Set
        End Property
    End Class

    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As ColorEx
        ''' <summary>
        ''' Only BackColor1 reaches the panel. BackColor2, GradientAngle, BorderColor, Border and
        ''' ForeColor are only stored here, though DotNetBar's PanelEx paints with them.
        ''' </summary>
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer

        Friend Sub New(owner As Control)
            BackColor1 = New ColorEx(Sub(c) owner.BackColor = c)
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel

        Public ReadOnly Property Style As ItemStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Public Sub New()
            Style = New ItemStyle(Me)
        End Sub
    End Class
End Namespace

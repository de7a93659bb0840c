' Stand-in for Krypton Toolkit: KryptonLabel, a plain Label whose Values and StateNormal
' settings write its text, image, font and colour.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum LabelStyle
        NormalControl
        TitleControl
        SuperTip
    End Enum

    Public Class KryptonLabel
        Inherits Label

        Public ReadOnly Property Values As LabelValues
        Public ReadOnly Property StateNormal As PaletteContent
        ''' <summary>
        ''' LabelStyle is only stored here; in Krypton it picks the palette for font and colour, so
        ''' TitleControl or SuperTip text looks no different in this stub.
        ''' </summary>
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            AutoSize = True
            ImageAlign = ContentAlignment.MiddleLeft
            TextAlign = ContentAlignment.MiddleRight
            Values = New LabelValues(Me)
            StateNormal = New PaletteContent(Me)
        End Sub
    End Class

    Public Class LabelValues
        Private ReadOnly _owner As Control

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return CType(_owner, Label).Image
            End Get
            Set(value As Image)
                CType(_owner, Label).Image = value
            End Set
        End Property
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As PaletteText

        Friend Sub New(owner As Control)
            ShortText = New PaletteText(owner)
        End Sub
    End Class

    Public Class PaletteText
        Private ReadOnly _owner As Control

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Font As Font
            Get
                Return _owner.Font
            End Get
            Set(value As Font)
                _owner.Font = value
            End Set
        End Property

        Public Property Color1 As Color
            Get
                Return _owner.ForeColor
            End Get
            Set(value As Color)
                _owner.ForeColor = value
            End Set
        End Property
    End Class
End Namespace

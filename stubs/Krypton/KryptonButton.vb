' Stand-in for Krypton Toolkit KryptonButton: a flat Button whose Values set its text and image
' and whose StateCommon.Back.Color1 sets its back colour.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum ButtonStyle
        Standalone
        Alternate
        LowProfile
        BreadCrumb
    End Enum

    Public Class KryptonButton
        Inherits Button

        Public Property ButtonStyle As ButtonStyle
        Public ReadOnly Property Values As ButtonValues
        Public ReadOnly Property StateCommon As ButtonState

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 1
            Values = New ButtonValues(Me)
            StateCommon = New ButtonState(Me)
        End Sub

        Public Class ButtonValues
            Private ReadOnly _owner As Button

            Friend Sub New(owner As Button)
                _owner = owner
            End Sub

            ''' <summary>
            ''' The state images are only kept: this button shows Values.Image in every state, while
            ''' Krypton swaps in the checked, pressed or tracking image.
            ''' </summary>
            Public ReadOnly Property ImageStates As New ButtonImageStates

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
                    Return _owner.Image
                End Get
                Set(value As Image)
                    _owner.Image = value
                End Set
            End Property
        End Class

        Public Class ButtonImageStates
            Public Property ImageCheckedNormal As Image
            Public Property ImageCheckedPressed As Image
            Public Property ImageCheckedTracking As Image
            Public Property ImageNormal As Image
            Public Property ImagePressed As Image
            Public Property ImageTracking As Image
        End Class

        Public Class ButtonState
            Public ReadOnly Property Back As BackColors

            Friend Sub New(owner As Control)
                Back = New BackColors(owner)
            End Sub
        End Class

        Public Class BackColors
            Private ReadOnly _owner As Control

            Friend Sub New(owner As Control)
                _owner = owner
            End Sub

            Public Property Color1 As Color
                Get
                    Return _owner.BackColor
                End Get
                Set(value As Color)
                    _owner.BackColor = value
                End Set
            End Property

            ''' <summary>
            ''' Color2 is only stored; Krypton uses it for the back gradient.
            ''' </summary>
            Public Property Color2 As Color
        End Class
    End Class
End Namespace

' Stand-in for Krypton Toolkit: ButtonSpec, the base of the button specs that a header shows as
' buttons (image, text, tool tip, visible, enabled, checked), and the enums its settings use.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum ButtonCheckState
        NotCheckButton
        Unchecked
        Checked
    End Enum

    Public Enum ButtonEnabled
        [True]
        [False]
        Container
    End Enum

    Public Enum PaletteRelativeEdgeAlign
        Inherit
        Near
        Far
    End Enum

    Public Enum PaletteButtonOrientation
        Inherit
        Auto
        FixedTop
        FixedBottom
        FixedLeft
        FixedRight
    End Enum

    Public Enum PaletteButtonStyle
        Inherit
        Standalone
        Alternate
        LowProfile
        ButtonSpec
        InputControl
    End Enum

    Public Enum PaletteButtonSpecStyle
        Generic
        Close
        Context
        FormClose
        FormMin
        FormMax
        FormRestore
    End Enum

    Public MustInherit Class ButtonSpec
        Inherits System.ComponentModel.Component

        Private _image As Image, _text As String = "", _visible As Boolean = True
        Private _enabled As ButtonEnabled = ButtonEnabled.Container, _checked As ButtonCheckState = ButtonCheckState.NotCheckButton
        Private _toolTipBody As String = "", _toolTipTitle As String = ""

        Public Event Click As EventHandler
        ' Tells the header showing this spec to redraw its button.
        Friend Event Changed As EventHandler

        ''' <summary>
        ''' Orientation, Style, Type, ToolTipImage, ToolTipStyle and ContextMenuStrip are only
        ''' stored here, so a Type such as Close gives no built-in image, unlike in Krypton.
        ''' </summary>
        Public Property Edge As PaletteRelativeEdgeAlign = PaletteRelativeEdgeAlign.Far
        Public Property Orientation As PaletteButtonOrientation
        Public Property Style As PaletteButtonStyle
        Public Property Type As PaletteButtonSpecStyle
        Public Property UniqueName As String
        Public Property ToolTipImage As Image
        Public Property ToolTipStyle As LabelStyle
        Public Property ContextMenuStrip As ContextMenuStrip

        Private Sub SetValue(Of T)(ByRef field As T, value As T)
            field = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                SetValue(_image, value)
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                SetValue(_text, value)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                SetValue(_visible, value)
            End Set
        End Property

        Public Property Enabled As ButtonEnabled
            Get
                Return _enabled
            End Get
            Set(value As ButtonEnabled)
                SetValue(_enabled, value)
            End Set
        End Property

        Public Property Checked As ButtonCheckState
            Get
                Return _checked
            End Get
            Set(value As ButtonCheckState)
                SetValue(_checked, value)
            End Set
        End Property

        Public Property ToolTipBody As String
            Get
                Return _toolTipBody
            End Get
            Set(value As String)
                SetValue(_toolTipBody, value)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(value As String)
                SetValue(_toolTipTitle, value)
            End Set
        End Property

        ''' <summary>A check button toggles Checked, then Click is raised.</summary>
        Public Sub PerformClick()
            If _checked = ButtonCheckState.Checked Then
                Checked = ButtonCheckState.Unchecked
            ElseIf _checked = ButtonCheckState.Unchecked Then
                Checked = ButtonCheckState.Checked
            End If
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The ButtonSpecs list of a header; each spec added is shown by its owner.</summary>
    Public Class ButtonSpecCollection(Of T As ButtonSpec)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _onAdd As Action(Of ButtonSpec)

        Friend Sub New(onAdd As Action(Of ButtonSpec))
            _onAdd = onAdd
        End Sub

        ''' <summary>
        ''' Only insertion is hooked, so a spec that is removed or replaced through the collection
        ''' keeps its button, while Krypton takes the button off the header.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, spec As T)
            MyBase.InsertItem(index, spec)
            _onAdd(spec)
        End Sub

        Public Sub AddRange(items As T())
            For Each spec In items
                Add(spec)
            Next
        End Sub
    End Class
End Namespace

' Stand-in for Krypton Toolkit: KryptonHeaderGroup, a header (heading, image, ButtonSpecs) above
' a Panel, with the palette settings its designer writes (kept, not drawn).
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum PaletteBackStyle
        PanelClient
        PanelAlternate
        ControlClient
    End Enum

    <Flags>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Center
        Far
        Inherit
    End Enum

    Public Class KryptonGroupPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PaletteHeaderText
        Public Property Font As Font
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property TextH As PaletteRelativeAlign
    End Class

    Public Class PaletteHeaderContent
        Public ReadOnly Property ShortText As New PaletteHeaderText
        Public ReadOnly Property LongText As New PaletteHeaderText
    End Class

    Public Class PaletteHeaderBorder
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
        Public Property Width As Integer
    End Class

    Public Class PaletteHeaderTriple
        Public ReadOnly Property Border As New PaletteHeaderBorder
        Public ReadOnly Property Content As New PaletteHeaderContent
    End Class

    Public Class PaletteHeaderGroupState
        Public ReadOnly Property HeaderPrimary As New PaletteHeaderTriple
    End Class

    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _header As New KryptonHeader With {.Dock = DockStyle.Top}

        Public ReadOnly Property Panel As New KryptonGroupPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecHeaderGroup)
        ''' <summary>
        ''' ValuesSecondary writes to a Label that is never added, and HeaderVisibleSecondary is
        ''' only stored, so no secondary header appears; Krypton draws one at the bottom when
        ''' HeaderVisibleSecondary is True.
        ''' </summary>
        Public ReadOnly Property ValuesSecondary As New HeaderValues(New Label)
        Public ReadOnly Property StateCommon As New PaletteHeaderGroupState
        Public ReadOnly Property StateNormal As New PaletteHeaderGroupState
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property HeaderVisibleSecondary As Boolean

        Public Sub New()
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecHeaderGroup)(AddressOf _header.ShowSpec)
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
            Controls.Add(_header)
        End Sub

        Public ReadOnly Property ValuesPrimary As HeaderValues
            Get
                Return _header.Values
            End Get
        End Property

        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _header.AllowButtonSpecToolTips
            End Get
            Set(value As Boolean)
                _header.AllowButtonSpecToolTips = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

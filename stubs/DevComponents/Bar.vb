' Stand-in for DevComponents DotNetBar Bar: a strip that shows its items (ButtonItem, TextBoxItem,
' LabelItem, ItemContainer) side by side as plain controls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Enum eTabStripAlignment
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum eBarImageSize
        [Default]
        Medium
        Large
    End Enum

    Public Class Bar
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            WrapContents = False
            Items = New SubItemsCollection(Me)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        ''' <summary>
        ''' AntiAlias, RoundCorners, Style and the other look settings are only stored in this stub,
        ''' while DotNetBar's Bar draws with them.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property DockTabAlignment As eTabStripAlignment
        Public Property ImageSize As eBarImageSize
        Public Property IsMaximized As Boolean
        Public Property ItemSpacing As Integer
        Public Property MenuBar As Boolean
        Public Property RoundCorners As Boolean
        Public Property SingleLineColor As Color
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

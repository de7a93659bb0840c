' Stand-in for Telerik UI for WinForms: RadListView in its icons view, a panel of tiles (one per
' ListViewDataItem, showing its Image and Text, ItemSize large). A mouse press selects a tile
' (SelectedItem); a double-click raises ItemMouseDoubleClick with the item.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI
    ''' <summary>
    ''' Mimics RadListView as a FlowLayoutPanel of Label tiles. Items.Add stores each item and has
    ''' the owner build its tile, and Clear disposes every tile. Pressing the mouse on a tile sets
    ''' SelectedItem, which recolours all the tiles, and a double-click raises ItemMouseDoubleClick.
    ''' </summary>
    Public Enum ListViewType
        ListView
        IconsView
        DetailsView
    End Enum

    Public Class ListViewDataItemGroup
        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Property Text As String
    End Class

    Public Class ListViewDataItem
        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Property Text As String
        Public Property Tag As Object
        Public Property Image As Image
        Public Property ImageAlignment As ContentAlignment
        Public Property TextAlignment As ContentAlignment
        Public Property TextImageRelation As TextImageRelation
    End Class

    Public Class ListViewItemEventArgs
        Inherits EventArgs

        Public Sub New(item As ListViewDataItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As ListViewDataItem
    End Class

    Public Class RadListView
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize

        Private _itemSize As New Size(64, 64)
        Private _selectedItem As ListViewDataItem

        Public ReadOnly Property Items As New ListViewDataItemCollection(Me)
        Public ReadOnly Property Groups As New List(Of ListViewDataItemGroup)
        Public Property AllowEdit As Boolean
        Public Property FullRowSelect As Boolean
        Public Property ShowGridLines As Boolean
        Public Property ImageList As ImageList
        ''' <summary>
        ''' ViewType is stored but never read, so every view lays out as tiles, unlike Telerik,
        ''' where it switches between list, icons and details layouts; AllowEdit, FullRowSelect and
        ''' ShowGridLines are also only stored.
        ''' </summary>
        Public Property ViewType As ListViewType

        Public Event ItemMouseDoubleClick As EventHandler(Of ListViewItemEventArgs)

        Public Sub New()
            AutoScroll = True
            BorderStyle = BorderStyle.FixedSingle
            BackColor = SystemColors.Window
        End Sub

        Public Property ItemSize As Size
            Get
                Return _itemSize
            End Get
            Set(value As Size)
                _itemSize = value
                For Each tile As Control In Controls
                    tile.Size = value
                Next
            End Set
        End Property

        Public Property SelectedItem As ListViewDataItem
            Get
                Return _selectedItem
            End Get
            Set(value As ListViewDataItem)
                _selectedItem = value
                For Each tile As Tile In Controls
                    tile.BackColor = If(tile.Item Is value, SystemColors.Highlight, Color.Transparent)
                    tile.ForeColor = If(tile.Item Is value, SystemColors.HighlightText, SystemColors.ControlText)
                Next
            End Set
        End Property

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            For Each tile As Control In Controls
                tile.ContextMenuStrip = ContextMenuStrip
            Next
        End Sub

        Friend Sub AddTile(item As ListViewDataItem)
            Dim tile As New Tile With {.Item = item, .Text = item.Text, .Image = item.Image, .Size = ItemSize,
                                      .ImageAlign = If(item.TextImageRelation = TextImageRelation.ImageAboveText, ContentAlignment.TopCenter, item.ImageAlignment),
                                      .TextAlign = item.TextAlignment, .ContextMenuStrip = ContextMenuStrip}
            AddHandler tile.MouseDown, Sub() SelectedItem = item
            AddHandler tile.MouseDoubleClick, Sub() RaiseEvent ItemMouseDoubleClick(Me, New ListViewItemEventArgs(item))
            Controls.Add(tile)
        End Sub

        Friend Sub ClearTiles()
            SelectedItem = Nothing
            While Controls.Count > 0
                Controls(0).Dispose()
            End While
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Friend Class Tile
            Inherits Label

            Friend Item As ListViewDataItem
        End Class
    End Class

    Public Class ListViewDataItemCollection
        Implements IEnumerable(Of ListViewDataItem)

        Private ReadOnly _owner As RadListView
        Private ReadOnly _list As New List(Of ListViewDataItem)

        Friend Sub New(owner As RadListView)
            _owner = owner
        End Sub

        Public Sub Add(item As ListViewDataItem)
            _list.Add(item)
            _owner.AddTile(item)
        End Sub

        Public Sub AddRange(items As ListViewDataItem())
            For Each item In items
                Add(item)
            Next
        End Sub

        Public Sub Clear()
            _list.Clear()
            _owner.ClearTiles()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ListViewDataItem) Implements IEnumerable(Of ListViewDataItem).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace

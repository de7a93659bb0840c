' Stand-in for Telerik UI for WinForms: the element of a RadPageView that holds its tab strip
' (GetChildAt(0)), with the settings the designer writes. The strip is a plain FlowLayoutPanel of
' tabs, each with its close button, and a new-page button at its end.
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace Telerik.WinControls
    ''' <summary>
    ''' Mimics the page view's element settings, most of which are only stored. ShowItemCloseButton
    ''' toggles each tab's close button, NewItemVisibility shows and moves the new-page button, and
    ''' AddTab keeps tabs before that button.
    ''' </summary>
    Public Class RadElement
        Public Property StretchHorizontally As Boolean
        Public Property StretchVertically As Boolean
    End Class

    Public Class VisualElement
        Inherits RadElement

        Public Overridable Property BackColor As Color
    End Class
End Namespace

Namespace Telerik.WinControls.UI
    Public Enum StripViewNewItemVisibility
        Hidden
        Front
        [End]
    End Enum

    <Flags>
    Public Enum StripViewButtons
        None = 0
        Scroll = 1
        Close = 2
        ItemList = 4
        All = 7
    End Enum

    Public Enum StripViewItemFitMode
        None
        Fill
    End Enum

    Public Enum PageViewItemDragMode
        None
        Immediate
        Preview
    End Enum

    Public Enum PageViewItemSizeMode
        Individual
        EqualWidth
        EqualHeight
        EqualSize
    End Enum

    Public Class RadPageViewElement
        Inherits VisualElement

        Public Property ItemDragMode As PageViewItemDragMode
        Public Property ItemSizeMode As PageViewItemSizeMode

        Private _showItemCloseButton As Boolean

        Public Property ShowItemCloseButton As Boolean
            Get
                Return _showItemCloseButton
            End Get
            Set(value As Boolean)
                _showItemCloseButton = value
                Refresh()
            End Set
        End Property

        Friend Overridable Sub Refresh()
        End Sub
    End Class

    Public Class RadPageViewStripElement
        Inherits RadPageViewElement

        Friend ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32, .WrapContents = False, .AutoScroll = True}
        Private ReadOnly _newItem As New Button With {.Name = "NewItemButton", .Text = "+", .Size = New Size(28, 26), .FlatStyle = FlatStyle.Flat, .Visible = False}
        Private _newItemVisibility As StripViewNewItemVisibility = StripViewNewItemVisibility.Hidden

        ''' <summary>
        ''' Only stored, unlike Telerik, where StripButtons adds scroll, close and item-list buttons
        ''' to the strip and ItemFitMode Fill stretches the tabs.
        ''' </summary>
        Public Property StripButtons As StripViewButtons
        Public Property ItemFitMode As StripViewItemFitMode

        Friend Sub New(owner As RadPageView)
            Strip.Controls.Add(_newItem)
            AddHandler _newItem.Click, Sub() owner.RaiseNewPageRequested()
        End Sub

        Public Property NewItemVisibility As StripViewNewItemVisibility
            Get
                Return _newItemVisibility
            End Get
            Set(value As StripViewNewItemVisibility)
                _newItemVisibility = value
                _newItem.Visible = value <> StripViewNewItemVisibility.Hidden
                Strip.Controls.SetChildIndex(_newItem, If(value = StripViewNewItemVisibility.Front, 0, Strip.Controls.Count - 1))
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return Strip.BackColor
            End Get
            Set(value As Color)
                Strip.BackColor = value
            End Set
        End Property

        Friend Sub AddTab(tab As Control)
            Strip.Controls.Add(tab)
            If NewItemVisibility <> StripViewNewItemVisibility.Front Then Strip.Controls.SetChildIndex(tab, Strip.Controls.Count - 2)
            Refresh()
        End Sub

        Friend Overrides Sub Refresh()
            For Each tab As RadPageViewPage.PageTab In Strip.Controls.OfType(Of RadPageViewPage.PageTab)()
                tab.CloseButton.Visible = ShowItemCloseButton
            Next
        End Sub
    End Class
End Namespace

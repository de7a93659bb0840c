' Stand-in for Telerik UI for WinForms: RadPageView, a tab control whose pages (RadPageViewPage,
' added through Controls.Add or Pages.Add) show one at a time under a strip of tabs. A tab's close
' button raises PageRemoving (Cancel keeps the page), the strip's new-page button NewPageRequested.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI
    ''' <summary>
    ''' Mimics RadPageView as a control that holds a tab strip and its pages. An added page joins
    ''' Pages, gets a tab and is selected if no page is. Removing the selected page selects the page
    ''' before it. ClosePage raises PageRemoving first.
    ''' </summary>
    Public Class RadPageViewCancelEventArgs
        Inherits System.ComponentModel.CancelEventArgs

        Public Sub New(page As RadPageViewPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As RadPageViewPage
    End Class

    Public Class RadPageView
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _strip As RadPageViewStripElement
        Private _selectedPage As RadPageViewPage

        Public ReadOnly Property Pages As New RadPageViewPageCollection(Me)
        Public Property DefaultPage As RadPageViewPage
        Public Property ItemSize As Size
        Public Property ThemeName As String

        Public Event PageRemoving As EventHandler(Of RadPageViewCancelEventArgs)
        Public Event NewPageRequested As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            _strip = New RadPageViewStripElement(Me)
            Controls.Add(_strip.Strip)
        End Sub

        ''' <summary>
        ''' The index is ignored and the strip element is always returned, unlike Telerik, where
        ''' GetChildAt gives the root element's child at that index.
        ''' </summary>
        Public Function GetChildAt(index As Integer) As RadElement
            Return _strip
        End Function

        Public Property SelectedPage As RadPageViewPage
            Get
                Return _selectedPage
            End Get
            Set(value As RadPageViewPage)
                _selectedPage = value
                For Each page As RadPageViewPage In Pages
                    page.Visible = page Is value
                    page.Tab.BackColor = If(page Is value, SystemColors.Window, SystemColors.Control)
                Next
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, RadPageViewPage)
            If page Is Nothing Then Return
            Pages.List.Add(page)
            page.Dock = DockStyle.Fill
            If page.ItemSize.Width = 0 AndAlso ItemSize.Width > 0 Then page.Tab.Width = ItemSize.Width
            _strip.AddTab(page.Tab)
            _strip.Strip.SendToBack()
            SelectedPage = If(_selectedPage, page)
        End Sub

        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim page = TryCast(e.Control, RadPageViewPage)
            If page Is Nothing OrElse Not Pages.List.Contains(page) Then Return
            Dim index = Pages.List.IndexOf(page)
            Pages.List.Remove(page)
            _strip.Strip.Controls.Remove(page.Tab)
            If page Is _selectedPage Then SelectedPage = If(Pages.List.Count = 0, Nothing, Pages.List(Math.Max(0, index - 1)))
        End Sub

        Friend Sub ClosePage(page As RadPageViewPage)
            Dim e As New RadPageViewCancelEventArgs(page)
            RaiseEvent PageRemoving(Me, e)
            If e.Cancel Then Return
            Controls.Remove(page)
            page.Dispose()
        End Sub

        Friend Sub RaiseNewPageRequested()
            RaiseEvent NewPageRequested(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPageViewPageCollection
        Implements IEnumerable(Of RadPageViewPage)

        Private ReadOnly _owner As RadPageView
        Friend ReadOnly List As New List(Of RadPageViewPage)

        Friend Sub New(owner As RadPageView)
            _owner = owner
        End Sub

        Public Sub Add(page As RadPageViewPage)
            _owner.Controls.Add(page)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of RadPageViewPage) Implements IEnumerable(Of RadPageViewPage).GetEnumerator
            Return List.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace

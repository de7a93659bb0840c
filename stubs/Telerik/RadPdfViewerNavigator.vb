' Stand-in for Telerik UI for WinForms: RadPdfViewerNavigator, a tool strip that pages
' through its AssociatedViewer (previous / next) and shows "page / count".
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI
    ''' <summary>
    ''' Mimics the navigator with only previous and next buttons and a page label that follows
    ''' CurrentPageChanged, unlike Telerik's, which also has zoom and rotation tools.
    ''' </summary>
    Public Class RadPdfViewerNavigator
        Inherits ToolStrip
        Implements System.ComponentModel.ISupportInitialize

        Private _viewer As RadPdfViewer
        Private ReadOnly _previous As New ToolStripButton("<") With {.Name = "PreviousPageButton"}
        Private ReadOnly _next As New ToolStripButton(">") With {.Name = "NextPageButton"}
        Private ReadOnly _pages As New ToolStripLabel("0 / 0") With {.Name = "PagesLabel"}

        Public Sub New()
            MyBase.New()
            GripStyle = ToolStripGripStyle.Hidden
            Items.AddRange(New ToolStripItem() {_previous, _pages, _next})
            AddHandler _previous.Click, Sub() If _viewer IsNot Nothing Then _viewer.CurrentPageNumber -= 1
            AddHandler _next.Click, Sub() If _viewer IsNot Nothing Then _viewer.CurrentPageNumber += 1
        End Sub

        Public Property AssociatedViewer As RadPdfViewer
            Get
                Return _viewer
            End Get
            Set(value As RadPdfViewer)
                If _viewer IsNot Nothing Then RemoveHandler _viewer.CurrentPageChanged, AddressOf ShowPage
                _viewer = value
                If _viewer IsNot Nothing Then AddHandler _viewer.CurrentPageChanged, AddressOf ShowPage
                ShowPage(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowPage(sender As Object, e As EventArgs)
            _pages.Text = If(_viewer Is Nothing, "0 / 0", _viewer.CurrentPageNumber & " / " & _viewer.PageCount)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

' Stand-in for Telerik UI for WinForms: RadPageViewPage, a page of a RadPageView (a Panel) whose
' Text and Image show on its tab in the page view's strip.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI
    Public Class RadPageViewPage
        Inherits Panel

        Friend ReadOnly Tab As New PageTab(Me)
        Private _image As Image
        Private _itemSize As SizeF

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Tab.Caption.Image = value
            End Set
        End Property

        ' The size of the page's tab.
        Public Property ItemSize As SizeF
            Get
                Return _itemSize
            End Get
            Set(value As SizeF)
                _itemSize = value
                If value.Width > 0 Then Tab.Width = CInt(value.Width)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Tab.Caption.Text = Text
        End Sub

        ' The tab: image and text (a click selects the page) and a close button.
        Friend Class PageTab
            Inherits Panel

            Friend ReadOnly Caption As New Label With {.Dock = DockStyle.Fill, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleRight, .AutoEllipsis = True}
            Friend ReadOnly CloseButton As New Button With {.Name = "CloseButton", .Text = "x", .Dock = DockStyle.Right, .Width = 22, .FlatStyle = FlatStyle.Flat, .Visible = False}

            Friend Sub New(page As RadPageViewPage)
                Size = New Size(150, 26)
                Margin = New Padding(1, 3, 1, 0)
                Controls.Add(Caption)
                Controls.Add(CloseButton)
                CloseButton.FlatAppearance.BorderSize = 0
                AddHandler Caption.MouseDown, Sub() If TypeOf page.Parent Is RadPageView Then CType(page.Parent, RadPageView).SelectedPage = page
                AddHandler CloseButton.Click, Sub() If TypeOf page.Parent Is RadPageView Then CType(page.Parent, RadPageView).ClosePage(page)
            End Sub
        End Class
    End Class
End Namespace

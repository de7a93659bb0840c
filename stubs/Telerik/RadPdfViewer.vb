' Stand-in for Telerik UI for WinForms: RadPdfViewer. PdfPig reads the document; the control
' knows its pages and paints the current page's text, turned by its rotation angle
' (the PDF's own drawing is not rebuilt).
Imports System.Drawing
Imports System.Windows.Forms
Imports UglyToad.PdfPig

Namespace Telerik.WinControls.UI
    Public Class RadPdfViewer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _pages As New List(Of String)
        Private _page As Integer
        Private _angle As RotationAngle = RotationAngle.Degrees0

        Public Property ThumbnailsScaleFactor As Single

        ' Raised when a document is loaded or the current page changes (the navigator listens).
        Public Event CurrentPageChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub LoadDocument(path As String)
            _pages.Clear()
            Using doc = PdfDocument.Open(path)
                For Each p In doc.GetPages()
                    _pages.Add(p.Text)
                Next
            End Using
            CurrentPageNumber = If(_pages.Count > 0, 1, 0)
        End Sub

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        ' 1-based; 0 while no document is loaded. The shown text is the page's text.
        Public Property CurrentPageNumber As Integer
            Get
                Return _page
            End Get
            Set(value As Integer)
                If _pages.Count = 0 Then value = 0 Else value = Math.Max(1, Math.Min(_pages.Count, value))
                _page = value
                Text = If(value > 0, _pages(value - 1), "")
                Invalidate()
                RaiseEvent CurrentPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property RotationAngle As RotationAngle
            Get
                Return _angle
            End Get
        End Property

        Public Sub Rotate(angle As RotationAngle)
            _angle = angle
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.TranslateTransform(ClientSize.Width / 2.0F, ClientSize.Height / 2.0F)
            g.RotateTransform(90.0F * CInt(_angle))
            Dim sideways = (_angle = RotationAngle.Degrees90 OrElse _angle = RotationAngle.Degrees270)
            Dim w = If(sideways, ClientSize.Height, ClientSize.Width) - 20, h = If(sideways, ClientSize.Width, ClientSize.Height) - 20
            Using b As New SolidBrush(ForeColor)
                g.DrawString(Text, Font, b, New RectangleF(-w / 2.0F, -h / 2.0F, w, h))
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

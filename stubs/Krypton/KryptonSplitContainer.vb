' Stand-in for Krypton Toolkit KryptonSplitContainer: two panels, Panel1 docked at the top (or
' left) SplitterDistance pixels deep, Panel2 filling the rest; the splitter does not move.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Class KryptonSplitContainer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Panel1 As New KryptonSplitterPanel
        Public ReadOnly Property Panel2 As New KryptonSplitterPanel With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' FixedPanel, IsSplitterFixed and SplitterWidth are only stored; in Krypton, as in the
        ''' WinForms SplitContainer, they set which panel keeps its size on resize, whether the
        ''' splitter can be dragged, and its thickness.
        ''' </summary>
        Public Property FixedPanel As FixedPanel
        Public Property IsSplitterFixed As Boolean
        Public Property SplitterWidth As Integer

        Private _orientation As Orientation = Orientation.Vertical

        Public Sub New()
            Panel1.Dock = DockStyle.Left
            Controls.Add(Panel2)
            Controls.Add(Panel1)
        End Sub

        Public Property Orientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                Panel1.Dock = If(value = Orientation.Horizontal, DockStyle.Top, DockStyle.Left)
            End Set
        End Property

        Public Property SplitterDistance As Integer
            Get
                Return If(_orientation = Orientation.Horizontal, Panel1.Height, Panel1.Width)
            End Get
            Set(value As Integer)
                If _orientation = Orientation.Horizontal Then Panel1.Height = value Else Panel1.Width = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' One of the two panels; StateCommon.Color1 sets its back colour.
    Public Class KryptonSplitterPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property StateCommon As KryptonButton.BackColors

        Public Sub New()
            StateCommon = New KryptonButton.BackColors(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

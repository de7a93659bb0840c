' Stand-in for DevComponents DotNetBar GroupPanel: a Panel with a one-pixel border that writes
' its Text as a caption along its top edge.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls
    Public Class GroupPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The border here is always one black pixel, whereas DotNetBar's GroupPanel takes its
            ' border from Style.
            e.Graphics.DrawRectangle(Pens.Black, 0, 0, Width - 1, Height - 1)
            If Text <> "" Then
                Dim captionFont As Font = If(Style.Font, Font)
                Dim captionColor As Color = If(Style.TextColor.IsEmpty, ForeColor, Style.TextColor)
                TextRenderer.DrawText(e.Graphics, Text, captionFont, New Rectangle(0, 0, Width, 16), captionColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.Top)
            End If
        End Sub
    End Class
End Namespace

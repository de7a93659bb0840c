' Stand-in for DevComponents DotNetBar ComboBoxEx: a plain ComboBox with the look settings that
' the designers write. Owner-drawn, it draws each item's formatted text itself, as ComboBoxEx does.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox

        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            If e.Index < 0 Then Return
            e.DrawBackground()
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
        End Sub
    End Class
End Namespace

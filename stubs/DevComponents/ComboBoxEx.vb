' Stand-in for DevComponents DotNetBar ComboBoxEx: a plain ComboBox with the look settings that
' the designers write.
Imports System.Drawing

Namespace DevComponents.DotNetBar.Controls
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox

        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property Style As eDotNetBarStyle
    End Class
End Namespace

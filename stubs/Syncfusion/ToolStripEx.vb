' Stand-in for Syncfusion Essential Studio: ToolStripEx, here only the holder of its ColorScheme enum.
Namespace Syncfusion.Windows.Forms.Tools
    Public Class ToolStripEx
        Public Enum ColorScheme
            Silver
        End Enum
    End Class
End Namespace

' Stand-in for Syncfusion Essential Studio: Office2013ColorScheme, the ribbon's Office 2013 color scheme.
Namespace Syncfusion.Windows.Forms.Tools
    Public Enum Office2013ColorScheme
        DarkGray
    End Enum
End Namespace

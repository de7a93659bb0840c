' Stand-in for Syncfusion Essential Studio: LauncherStyle, the ribbon's launcher style.
Namespace Syncfusion.Windows.Forms.Tools
    Public Enum LauncherStyle
        Metro
    End Enum
End Namespace

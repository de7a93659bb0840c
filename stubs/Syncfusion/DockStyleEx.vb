' Stand-in for Syncfusion Essential Studio: DockStyleEx, the ribbon's dock style (values as in DockStyle).
Namespace Syncfusion.Windows.Forms.Tools
    Public Enum DockStyleEx
        None
        Top
    End Enum
End Namespace

' Stand-in for Syncfusion Essential Studio: RibbonHeaderImage, the ribbon's header image.
Namespace Syncfusion.Windows.Forms.Tools
    Public Enum RibbonHeaderImage
        None
    End Enum
End Namespace

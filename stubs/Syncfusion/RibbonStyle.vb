' Stand-in for Syncfusion Essential Studio: RibbonStyle, the ribbon's style.
Namespace Syncfusion.Windows.Forms.Tools
    Public Enum RibbonStyle
        Office2013
    End Enum
End Namespace

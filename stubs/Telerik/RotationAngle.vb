' Stand-in for Telerik UI for WinForms: RotationAngle, the turn of the pages of a RadPdfViewer.
Namespace Telerik.WinControls.UI
    Public Enum RotationAngle
        Degrees0
        Degrees90
        Degrees180
        Degrees270
    End Enum
End Namespace

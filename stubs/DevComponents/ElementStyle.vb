' Stand-in for DevComponents DotNetBar: the further ElementStyle settings that the contacts
' form's designer writes (group panels, date inputs); they change nothing here.
Imports System.Drawing

Namespace DevComponents.DotNetBar
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Partial Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property CornerDiameter As Integer
        Public Property Font As Font
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColor As Color
    End Class
End Namespace

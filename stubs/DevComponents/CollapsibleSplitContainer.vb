' Stand-in for DevComponents DotNetBar CollapsibleSplitContainer: a plain SplitContainer
' (Panel1, Panel2, Panel2Collapsed).
Namespace DevComponents.DotNetBar.Controls
    Public Class CollapsibleSplitContainer
        Inherits System.Windows.Forms.SplitContainer
    End Class
End Namespace

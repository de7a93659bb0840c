' Stand-in for DevComponents DotNetBar LabelX: its BackgroundStyle settings (they change nothing).
Namespace DevComponents.DotNetBar
    Partial Public Class LabelX
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
End Namespace

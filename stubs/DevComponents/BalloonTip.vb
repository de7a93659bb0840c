' Stand-in for DevComponents DotNetBar BalloonTip: a component that shows nothing.
Namespace DevComponents.DotNetBar
    Public Class BalloonTip
        Inherits System.ComponentModel.Component
    End Class
End Namespace

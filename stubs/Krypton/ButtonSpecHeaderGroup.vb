' Stand-in for Krypton Toolkit: ButtonSpecHeaderGroup, a button spec that a KryptonHeaderGroup
' shows in its header.
Namespace ComponentFactory.Krypton.Toolkit
    Public Class ButtonSpecHeaderGroup
        Inherits ButtonSpec
    End Class
End Namespace

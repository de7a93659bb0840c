' Stand-in for Krypton Toolkit: ButtonSpecAny, a button spec that a KryptonHeader shows.
Namespace ComponentFactory.Krypton.Toolkit
    Public Class ButtonSpecAny
        Inherits ButtonSpec
    End Class
End Namespace

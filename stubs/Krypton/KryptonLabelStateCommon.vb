' Stand-in for Krypton Toolkit KryptonLabel, its StateCommon settings: the same text font and
' colour as StateNormal.
Namespace ComponentFactory.Krypton.Toolkit
    Partial Public Class KryptonLabel
        Public ReadOnly Property StateCommon As PaletteContent
            Get
                Return StateNormal
            End Get
        End Property
    End Class
End Namespace

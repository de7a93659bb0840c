' Stand-in for DevComponents DotNetBar: the controls, components and enums that the project's
' forms use, on plain Windows Forms controls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eCornerType
        Inherit
        Square
        Rounded
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        PanelBackground
        PanelBackground2
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eItemAlignment
        Near
        Far
    End Enum

    ' The border and look settings that the designers write; they change nothing here.
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderColor As Color
        Public Property BorderBottomColor As Color
        Public Property BorderLeftColor As Color
        Public Property BorderRightColor As Color
        Public Property BorderTopColor As Color
    End Class

    Public Class StyleManager
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' ManagerStyle and MetroColorParameters are only stored in this stub, whereas DotNetBar's
        ''' StyleManager restyles the application's controls with them.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    Partial Public Class LabelX
        Inherits Label
    End Class

    Public Class BaseItem
        Inherits System.ComponentModel.Component
    End Class

    Partial Public Class ButtonItem
        Inherits BaseItem
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor
        None
        Orange
    End Enum

    Public Class Highlighter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' FocusHighlightColor is only stored, so no focused control is highlighted, unlike
        ''' DotNetBar's Highlighter.
        ''' </summary>
        Public Property FocusHighlightColor As eHighlightColor
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Partial Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        ''' <summary>
        ''' PreventEnterBeep is only stored here, where DotNetBar's TextBoxX uses it to silence
        ''' Enter.
        ''' </summary>
        Public Property PreventEnterBeep As Boolean
    End Class
End Namespace

' Stand-in for Syncfusion Essential Studio: SpreadsheetRibbon, the spreadsheet's ribbon, here a plain bar
' holding its menu button; the other settings the designer makes are kept and not drawn.
Imports System.Drawing
Imports System.Windows.Forms
Imports Syncfusion.Windows.Forms.Tools

Namespace Syncfusion.Windows.Forms.Spreadsheet
    Public Class SpreadsheetRibbon
        Inherits ToolStrip
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' No click handler is attached, so this button opens nothing, while in Syncfusion's ribbon
        ''' the menu button opens its menu or backstage.
        ''' </summary>
        Private ReadOnly menuButton As New ToolStripButton With {.ForeColor = Color.White}

        Public Sub New()
            MyBase.New()
            GripStyle = ToolStripGripStyle.Hidden
            Items.Add(menuButton)
        End Sub

        Public Shadows Property Dock As DockStyleEx
            Get
                Return CType(MyBase.Dock, DockStyleEx)
            End Get
            Set(value As DockStyleEx)
                MyBase.Dock = CType(value, DockStyle)
            End Set
        End Property

        Public Property MenuButtonText As String
            Get
                Return menuButton.Text
            End Get
            Set(value As String)
                menuButton.Text = value
            End Set
        End Property

        Public Property MenuButtonFont As Font
            Get
                Return menuButton.Font
            End Get
            Set(value As Font)
                menuButton.Font = value
            End Set
        End Property

        Public Property MenuButtonImage As Image
            Get
                Return menuButton.Image
            End Get
            Set(value As Image)
                menuButton.Image = value
            End Set
        End Property

        Public Property MenuColor As Color
            Get
                Return menuButton.BackColor
            End Get
            Set(value As Color)
                menuButton.BackColor = value
            End Set
        End Property

        Public Property CaptionFont As Font
        Public Property HideMenuButtonToolTip As Boolean
        Public Property LauncherStyle As LauncherStyle
        Public Property MenuButtonWidth As Integer
        Public Property Office2013ColorScheme As Office2013ColorScheme
        Public Property OfficeColorScheme As ToolStripEx.ColorScheme
        Public ReadOnly Property OfficeMenu As New ToolStripDropDown
        Public Property QuickPanelImage As Image
        Public Property QuickPanelImageLayout As PictureBoxSizeMode
        Public Property RibbonHeaderImage As RibbonHeaderImage
        Public Property RibbonStyle As RibbonStyle
        Public Property ShowQuickItemsDropDownButton As Boolean
        Public Property ShowRibbonDisplayOptionButton As Boolean
        ''' <summary>
        ''' Only stored here; this ribbon holds no commands that act on the spreadsheet, unlike
        ''' Syncfusion's, whose tabs work on the spreadsheet it names.
        ''' </summary>
        Public Property Spreadsheet As Spreadsheet
        Public ReadOnly Property SystemText As New RibbonSystemText
        Public Property ThemeName As String
        Public Property TitleColor As Color
        Public Property TitleFont As Font

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        ' A plain bar keeps the height of its menu button, whatever height the designer gave the ribbon.
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Height = menuButton.Height + Padding.Vertical + 2
        End Sub
    End Class

    Public Class RibbonSystemText
        Public Property QuickAccessDialogDropDownName As String
        Public Property RenameDisplayLabelText As String
    End Class
End Namespace

' Stand-in for DevComponents DotNetBar DateTimeInput: a text box that holds the date as text,
' with the calendar settings that the designers write (they change nothing here).
Imports System.Drawing

Namespace DevComponents.DotNetBar
    Public Enum eShortcut
        None
        AltDown
    End Enum
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    ''' <summary>
    ''' Unlike DotNetBar's DateTimeInput, this stub is a plain TextBox with no drop-down calendar.
    ''' Setting IsPopupCalendarOpen opens nothing, and the calendar settings below are only stored.
    ''' </summary>
    Public Class DateTimeInput
        Inherits System.Windows.Forms.TextBox
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property ButtonDropDown As New DropDownButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As DevComponents.DotNetBar.eDotNetBarStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class DropDownButtonSettings
            Public Property Shortcut As DevComponents.DotNetBar.eShortcut
            Public Property Visible As Boolean
        End Class

        Public Class MonthCalendarSettings
            Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
            Public ReadOnly Property CommandsBackgroundStyle As New DevComponents.DotNetBar.ElementStyle
            Public ReadOnly Property NavigationBackgroundStyle As New DevComponents.DotNetBar.ElementStyle
            Public Property CalendarDimensions As Size
            Public Property ClearButtonVisible As Boolean
            Public Property DisplayMonth As Date
            Public Property FirstDayOfWeek As DayOfWeek
            Public Property TodayButtonVisible As Boolean
        End Class
    End Class
End Namespace

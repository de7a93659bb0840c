Namespace Global.eDGridViewFilterControl
    ''' <summary>A DataGridView carrying a row filter string; setting it raises FilterStringChanged.</summary>
    Public Class eDDataGridViewFilterControl
        Inherits DataGridView

        ''' <summary>
        ''' Starts empty, so readers see "" rather than Nothing until it is set.
        ''' </summary>
        Private eDFilterString As String = ""

        Public Event FilterStringChanged As EventHandler

        Public Property FilterString As String
            Get
                Return eDFilterString
            End Get
            Set(value As String)
                eDFilterString = value
                ' Raised on every set, even when the new value equals the old one.
                RaiseEvent FilterStringChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace

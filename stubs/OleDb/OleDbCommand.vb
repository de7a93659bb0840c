' Stand-in for System.Data.OleDb.OleDbCommand and OleDbParameterCollection (no Access/Jet engine
' under Mono): hands the work to SQLite through Mono.Data.Sqlite. Access's positional ? parameters
' are SQLite's ? parameters, bound in the order they were added.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly Inner As New SqliteCommand()

        Public Sub New()
            Parameters = New OleDbParameterCollection(Inner.Parameters)
        End Sub

        Public Sub New(cmdText As String)
            Me.New()
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Me.New(cmdText)
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Inner.Connection = If(Connection Is Nothing, Nothing, Connection.Inner)
            Inner.CommandText = CommandText
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

    End Class

    Public Class OleDbParameterCollection

        Private ReadOnly Inner As SqliteParameterCollection

        Friend Sub New(inner As SqliteParameterCollection)
            Me.Inner = inner
        End Sub

        ''' <summary>
        ''' Returns the SqliteParameter that was added, where System.Data.OleDb's AddWithValue gives
        ''' an OleDbParameter.
        ''' </summary>
        Public Function AddWithValue(parameterName As String, value As Object) As SqliteParameter
            Return Inner.AddWithValue(parameterName, value)
        End Function

    End Class

End Namespace

' Stand-in for System.Data.OleDb.OleDbCommandBuilder (no Access/Jet engine under Mono): hands the
' work to SQLite through Mono.Data.Sqlite, deriving the adapter's INSERT, UPDATE and DELETE from
' its SELECT (UPDATE and DELETE need a primary key). Rows are found by their key alone: SQLite keeps
' dates as text, so comparing every original value would miss rows whose dates were written in
' another format.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder
        Implements IDisposable

        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner) With {.ConflictOption = ConflictOption.OverwriteChanges}
        End Sub

        Public Property QuotePrefix As String
            Get
                Return Inner.QuotePrefix
            End Get
            Set(value As String)
                Inner.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix As String
            Get
                Return Inner.QuoteSuffix
            End Get
            Set(value As String)
                Inner.QuoteSuffix = value
            End Set
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

    End Class

End Namespace

' Stand-in for System.Data.OleDb.OleDbConnection (no Access/Jet engine under Mono): hands the work
' to SQLite through Mono.Data.Sqlite, on the file that the connection string's Data Source names.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private eOConnectionString As String = ""
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Only Data Source is kept (Provider, passwords and the other OLE DB keys mean nothing to
        ' SQLite); its backslashes become the platform separator. A missing file fails on Open.
        Public Property ConnectionString As String
            Get
                Return eOConnectionString
            End Get
            Set(value As String)
                eOConnectionString = If(value, "")
                Dim eOKeys As New DbConnectionStringBuilder With {.ConnectionString = eOConnectionString}
                Dim eODataSource As Object = Nothing
                eOKeys.TryGetValue("Data Source", eODataSource)
                Dim eOSqlite As New SqliteConnectionStringBuilder With {
                    .DataSource = CStr(If(eODataSource, "")).Replace("\"c, IO.Path.DirectorySeparatorChar),
                    .FailIfMissing = True}
                Inner.ConnectionString = eOSqlite.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        ' Tables schema: TABLE_CATALOG, TABLE_SCHEMA, TABLE_NAME, TABLE_TYPE (TABLE_NAME in column 2).
        ' Restriction 2 is the table name, restriction 3 the type ("TABLE" = user tables).
        Public Function GetSchema(collectionName As String, restrictionValues As String()) As DataTable
            Dim eOSchema As New DataTable("Tables")
            For Each eOColumn In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                eOSchema.Columns.Add(eOColumn, GetType(String))
            Next
            Dim eORestrict(3) As String
            If restrictionValues IsNot Nothing Then Array.Copy(restrictionValues, eORestrict, Math.Min(4, restrictionValues.Length))
            Using eOCommand As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table','view') ORDER BY name", Inner)
                Using eOReader = eOCommand.ExecuteReader()
                    While eOReader.Read()
                        Dim eOName = eOReader.GetString(0)
                        Dim eOType = If(eOReader.GetString(1) = "view", "VIEW", If(eOName.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase), "SYSTEM TABLE", "TABLE"))
                        If eORestrict(2) IsNot Nothing AndAlso Not String.Equals(eORestrict(2), eOName, StringComparison.OrdinalIgnoreCase) Then Continue While
                        If eORestrict(3) IsNot Nothing AndAlso Not String.Equals(eORestrict(3), eOType, StringComparison.OrdinalIgnoreCase) Then Continue While
                        eOSchema.Rows.Add(Nothing, Nothing, eOName, eOType)
                    End While
                End Using
            End Using
            Return eOSchema
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

    End Class

End Namespace

Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Module state is shared by the contacts form. The database is the one file ePContacts.ePDB
''' beside the program, with its table ePContacts.
''' </summary>
Module eContactOrganiser

    '   Database
    Public ePContactsConnection As OleDbConnection
    Public ePContactsTable As DataTable
    Public ePDataAdapter As OleDbDataAdapter
    Public ePCommandBuilder As OleDbCommandBuilder
    Public ePDataRow(0) As DataRow

    '   LocalViewDataTable
    Public ePDataTableView As New DataView

    '   Edit State
    Public ePISDataAdd As Boolean
    Public ePISDataChange As Boolean
    Public ePInputValidity As Boolean

    '   Pictures
    Public ePMemoryStream As MemoryStream
    Public ePImage() As Byte

    ''' <summary>
    ''' True when another copy of this program is running. Mono gives this process the program's
    ''' own name but names other Mono programs after the runtime (mono-sgen), so those are told
    ''' apart by the program file in their command line. A process that ends during the scan is
    ''' no other copy.
    ''' </summary>
    Public Function eCOInstanceCheck() As Boolean
        Dim eCOName As String = Process.GetCurrentProcess.ProcessName
        Return Process.GetProcesses.Count(Function(eCOP) eCOProcessName(eCOP) = eCOName OrElse
                                              (eCOProcessName(eCOP).StartsWith("mono") AndAlso eCOCommandLine(eCOP.Id).Any(Function(eCOA) Path.GetFileNameWithoutExtension(eCOA) = eCOName))) > 1
    End Function

    Private Function eCOProcessName(eCOProcess As Process) As String
        Try
            Return eCOProcess.ProcessName
        Catch ex As InvalidOperationException
            Return ""
        End Try
    End Function

    Private Function eCOCommandLine(eCOProcessId As Integer) As String()
        Try
            Return File.ReadAllText("/proc/" & eCOProcessId & "/cmdline").Split(Chr(0))
        Catch ex As Exception
            Return {}
        End Try
    End Function

    ''' <summary>
    ''' Sets up the connection to the database beside the program and reads the contacts table.
    ''' </summary>
    Public Sub eCOGlobalsInitialisation()
        ePContactsConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\ePContacts.ePDB")
        ePContactsTable = eCODataTableReader("ePContacts", ePContactsConnection)
    End Sub

    ''' <summary>
    ''' The table name is bracketed so names with spaces work. Fill opens a closed connection and
    ''' restores its state. An empty table still returns its columns.
    ''' </summary>
    Public Function eCODataTableReader(eCOTableName As String, eCOConnection As OleDbConnection) As DataTable
        Dim eCODBDataSet As New DataSet
        Dim eCODBDataAdapter As New OleDbDataAdapter("SELECT * FROM [" & eCOTableName & "]", eCOConnection)
        eCODBDataAdapter.Fill(eCODBDataSet, eCOTableName)
        Return eCODBDataSet.Tables(0)
    End Function

    ''' <summary>
    ''' Fills the combo box with the distinct values of one column, leaving out empty ones; its
    ''' earlier items are dropped first. Returns False when the column holds no value.
    ''' </summary>
    Public Function eCOGetDistinctTableColumnDataInComboBox(eCOCombo As DevComponents.DotNetBar.Controls.ComboBoxEx, eCODataTable As DataTable, eCOColumnName As String) As Boolean
        Dim eCODistinctDataTable As DataTable = eCODataTable.DefaultView.ToTable(True, {eCOColumnName})
        eCODistinctDataTable.AsEnumerable.Where(Function(eCORow) eCORow.IsNull(0) OrElse eCORow(0).Equals("")).ToList.ForEach(Sub(eCORow) eCORow.Delete())
        eCODistinctDataTable.AcceptChanges()
        eCOCombo.Items.Clear()
        If eCODistinctDataTable.Rows.Count = 0 Then Return False
        If eCODistinctDataTable.Columns(0).DataType Is GetType(Double) Then
            ' Numbers are padded while sorting, so the list follows numeric order, then shown plain.
            eCOCombo.FormatString = "0000000000.0"
            eCOCombo.Sorted = True
            eCOCombo.Items.AddRange(eCODistinctDataTable.Rows.OfType(Of DataRow).Select(Function(eCOx) eCOx(0)).ToArray())
            eCOCombo.Sorted = False
            eCOCombo.FormatString = "0.#"
        Else
            eCOCombo.Items.AddRange(eCODistinctDataTable.Rows.OfType(Of DataRow).Select(Function(eCOx) eCOx(0)).ToArray())
        End If
        Return True
    End Function

    Public Sub eCODGVRowHeaderNo(sender As Object, e As DataGridViewRowPostPaintEventArgs)
        Dim eCOGridView = CType(sender, DataGridView)
        ' Row numbers are 1-based: row index 0 is drawn as 1, centred in the row header.
        Dim eCOStrRowNumber As String = (e.RowIndex + 1).ToString
        Dim eCOFont = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim eCOStringFMT = New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
        Dim eCORowHeaderRectangle = New Rectangle(e.RowBounds.Left, e.RowBounds.Top, eCOGridView.RowHeadersWidth, e.RowBounds.Height)
        e.Graphics.DrawString(eCOStrRowNumber, eCOFont, SystemBrushes.ControlText, eCORowHeaderRectangle, eCOStringFMT)
    End Sub

End Module

' Stand-in for Syncfusion Essential Studio: Spreadsheet, here a TabControl with one plain grid a sheet.
' Open hands the reading of the workbook to ExcelDataReader and shows each sheet's cell values; without
' a workbook it shows one empty sheet. The other settings the designer makes are kept and not used.
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports ExcelDataReader

Namespace Syncfusion.Windows.Forms.Spreadsheet
    Public Class Spreadsheet
        Inherits TabControl

        Public Sub New()
            Alignment = TabAlignment.Bottom
        End Sub

        Public Property AllowCellContextMenu As Boolean
        Public Property AllowExtendRowColumnCount As Boolean
        Public Property AllowFiltering As Boolean
        Public Property AllowFormulaRangeSelection As Boolean
        Public Property AllowTabItemContextMenu As Boolean
        Public Property AllowZooming As Boolean
        Public Property BaseThemeName As String
        Public Property CopyPaste As SpreadsheetCopyPaste
        Public Property DefaultColumnCount As Integer
        Public Property DefaultRowCount As Integer
        Public Property DisplayAlerts As Boolean
        Public Property FileName As String
        Public Property FormulaBarVisibility As Boolean
        Public Property FormulaRangeSelectionController As FormulaRangeSelectionController
        Public Property IsCustomTabItemContextMenuEnabled As Boolean
        Public Property SelectedTabIndex As Integer
        Public Property SelectedTabItem As TabPage
        Public Property ShowBusyIndicator As Boolean
        Public Property TabItemContextMenu As ContextMenuStrip
        Public Property ThemeName As String

        Public Sub Open(path As String)
            Dim sheets As New List(Of KeyValuePair(Of String, List(Of Object())))
            Using stream = IO.File.Open(path, IO.FileMode.Open, IO.FileAccess.Read), reader = ExcelReaderFactory.CreateReader(stream)
                Do
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        For c = 0 To row.Length - 1
                            ' Cells get the raw values ExcelDataReader reads, so a formula cell
                            ' shows only its stored result and number formats are not applied,
                            ' while Syncfusion's Spreadsheet keeps the workbook's formulas and
                            ' formatting.
                            row(c) = reader.GetValue(c)
                        Next
                        rows.Add(row)
                    End While
                    sheets.Add(New KeyValuePair(Of String, List(Of Object()))(reader.Name, rows))
                Loop While reader.NextResult()
            End Using
            TabPages.Clear()
            For Each sheet In sheets
                AddSheet(sheet.Key, sheet.Value)
            Next
            FileName = IO.Path.GetFileNameWithoutExtension(path)
        End Sub

        Protected Overrides Sub OnCreateControl()
            If TabPages.Count = 0 Then AddSheet("Sheet1", New List(Of Object()))
            MyBase.OnCreateControl()
        End Sub

        ' A grid of at least DefaultRowCount x DefaultColumnCount cells, headed A, B, … and 1, 2, …
        Private Sub AddSheet(name As String, rows As List(Of Object()))
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .RowHeadersWidth = 50}
            Dim columnCount = DefaultColumnCount
            For Each row In rows
                columnCount = Math.Max(columnCount, row.Length)
            Next
            Dim columns(columnCount - 1) As DataGridViewColumn
            For c = 0 To columnCount - 1
                columns(c) = New DataGridViewTextBoxColumn With {.HeaderText = ColumnName(c), .Width = 64, .SortMode = DataGridViewColumnSortMode.NotSortable}
            Next
            grid.Columns.AddRange(columns)
            grid.RowCount = Math.Max(DefaultRowCount, rows.Count)
            For r = 0 To grid.RowCount - 1
                grid.Rows(r).HeaderCell.Value = (r + 1).ToString()
                If r < rows.Count Then
                    For c = 0 To rows(r).Length - 1
                        grid(c, r).Value = rows(r)(c)
                    Next
                End If
            Next
            Dim page As New TabPage(name)
            page.Controls.Add(grid)
            TabPages.Add(page)
        End Sub

        Private Shared Function ColumnName(index As Integer) As String
            Return If(index < 26, "", ColumnName(index \ 26 - 1)) & ChrW(AscW("A"c) + index Mod 26)
        End Function
    End Class
End Namespace

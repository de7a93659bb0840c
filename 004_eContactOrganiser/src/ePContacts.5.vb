' Code for the contacts form that saves the contacts table back to the database file, exports it
' as an HTML table, and restores the database from a backup copy. It also runs the Products and
' Brands fly-out pickers. Typing in a picker's search box filters its grid through a DataView, and
' the select button copies the checked rows into the matching text box as newline-separated
' entries. The contacts handlers share ePContactsTable and ePContactsConnection, and both filters
' write to the one ePDataTableView field. After a save or a restore, the table is reloaded and the
' grid is bound again.
Imports dalsaTra

Partial Public Class ePContacts
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' The existence check comes before any database work, so a missing file only shows a message
    ''' and skips both the save and the rebinding of the grid.
    ''' </summary>
    Private Sub UpdateDataBase()
        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\ePContacts.ePDB") Then
            eOMsgBoxOk("Essential Files Are Missing", MessageBoxIcon.Error, "ePContacts.ePdb : Contact Software Administrater OR Reinstall Software")
            Exit Sub
        End If
        Try
            ' The command builder writes its INSERT, UPDATE and DELETE statements from this
            ' SELECT, so the query must return the table's columns from a single table.
            ePDataAdapter = New System.Data.OleDb.OleDbDataAdapter("Select * From [" & ePContactsTable.TableName & "]", ePContactsConnection)
            ePCommandBuilder = New System.Data.OleDb.OleDbCommandBuilder(ePDataAdapter)
            ' Bracket quoting lets the generated SQL use column names that contain spaces or are
            ' reserved words.
            ePCommandBuilder.QuotePrefix = "["
            ePCommandBuilder.QuoteSuffix = "]"
            ' Update sends every added, modified and deleted row of the table to the database in
            ' one call.
            ePDataAdapter.Update(ePContactsTable)
            ' Reloading replaces the table object, so the grid shows what the database now holds.
            ePContactsTable = eCODataTableReader("ePContacts", ePContactsConnection)
        Catch ex As Exception
            eOMsgBoxOk("Exceptional Error", MessageBoxIcon.Error, "Contact VELMENIA with following Message" & vbNewLine & ex.Message)
        End Try
        ' This runs even after an exception, so the grid is bound to whichever table object the
        ' field holds at that point.
        ePDataGrid.DataSource = ePContactsTable
    End Sub

    ''' <summary>
    ''' The file holds HTML table markup, not a binary workbook. It has one header row of column
    ''' names, then one row per data row, and each cell is written with ToString, so a DBNull cell
    ''' comes out empty. For example, 2 columns and 3 rows give 4 tr elements and 8 cells.
    ''' </summary>
    Private Sub ePCopyToExcelB_Click(sender As System.Object, e As System.EventArgs) Handles ePCopyToExcelB.Click
        eCOSaveDocument.Filter = "Excel files (*.xls)|*.xls"
        If eCOSaveDocument.ShowDialog() = DialogResult.OK Then
            eDTblBorder = 1
            ' CreateText overwrites a file that already exists at the chosen path.
            eDStreamWriter = IO.File.CreateText(eCOSaveDocument.FileName)
            eDObjStringBuilder = New System.Text.StringBuilder
            eDObjStringBuilder.Append("<Table border=" & eDTblBorder & "  width=100%>")
            eDObjStringBuilder.Append("<tr>")
            Dim i, k As Integer
            For i = 0 To ePContactsTable.Columns.Count - 1
                eDObjStringBuilder.Append("<th valign=middle>" + ePContactsTable.Columns(i).ColumnName + "</th>")
            Next
            eDObjStringBuilder.Append("</tr>")

            For i = 0 To ePContactsTable.Rows.Count - 1
                eDObjStringBuilder.Append("<tr>")
                For k = 0 To ePContactsTable.Columns.Count - 1
                    eDObjStringBuilder.Append("<td align=center>" + ePContactsTable.Rows(i).Item(k).ToString + "</td>")
                Next
                eDObjStringBuilder.Append("</tr>")
            Next

            eDObjStringBuilder.Append("</Table>")
            eDStreamWriter.Write(eDObjStringBuilder.ToString)
            ' Closing the writer flushes the buffered text, so the file is only complete after
            ' this call.
            eDStreamWriter.Close()
            eOMsgBoxOk("Contact Data Is Exported successfully", MessageBoxIcon.Information, "")
        End If
    End Sub

    ''' <summary>
    ''' The backup check comes before the delete, so the live database is only removed when a
    ''' replacement file is present. A missing database file ends the application through End.
    ''' </summary>
    Private Sub ePBackUpRestoreB_Click(sender As System.Object, e As System.EventArgs) Handles ePBackUpRestoreB.Click
        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\ePContacts.ePDB") Then
            eOMsgBoxOk("Essential Files Are Missing", MessageBoxIcon.Error, "ePContacts.ePdb : Contact Software Administrater OR Reinstall Software")
            End
        End If
        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\ePContacts.bak") Then
            eOMsgBoxOk("Backup Files Are Missing", MessageBoxIcon.Error, "ePContacts.bak : Contact Software Administrater OR Reinstall Software")
            Exit Sub
        End If
        System.IO.File.Delete(My.Application.Info.DirectoryPath & "\ePContacts.ePDB")
        FileCopy(My.Application.Info.DirectoryPath & "\ePContacts.bak", My.Application.Info.DirectoryPath & "\ePContacts.ePDB")
        ' The table is read again from the copied file, so the grid shows the restored contents
        ' and not the rows held before the restore.
        ePContactsTable = eCODataTableReader("ePContacts", ePContactsConnection)
        ePDataGrid.DataSource = ePContactsTable
        eOMsgBoxOk("Backup Restored", MessageBoxIcon.Information, "")
    End Sub

    Private Sub Mobile1T_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles Mobile1T.ButtonCustomClick
        eOMsgBoxOk("Feature Under Implementation", MessageBoxIcon.Information, "")
    End Sub

    Private Sub Mobile2T_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles Mobile2T.ButtonCustomClick
        eOMsgBoxOk("Feature Under Implementation", MessageBoxIcon.Information, "")
    End Sub

    Private Sub ProductsTT_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles ProductsTT.ButtonCustomClick
        eCOProductsFlyOut.Show()
    End Sub
    Private Sub ePProductsFlyPanelCloseB_Click(sender As Object, e As System.EventArgs) Handles ePProductsFlyPanelCloseB.Click
        eCOProductsFlyOut.Close()
    End Sub

    ''' <summary>
    ''' Adds the typed text as a new line of ProductsT. Empty text is ignored, and the first entry
    ''' gets no leading newline. For example, "A" plus "B" gives "A", a newline, then "B".
    ''' </summary>
    Private Sub ProductsTT_ButtonCustom2Click(sender As Object, e As System.EventArgs) Handles ProductsTT.ButtonCustom2Click
        If (ProductsTT.Text.Length = 0) Then
            Exit Sub
        ElseIf (ProductsT.Text.Length = 0) Then
            ProductsT.Text = ProductsTT.Text
        Else
            ProductsT.Text = ProductsT.Text & vbNewLine & ProductsTT.Text
        End If
    End Sub

    ''' <summary>
    ''' Same rule for brands: empty input is ignored and later entries are joined with a newline.
    ''' </summary>
    Private Sub BrandsTT_ButtonCustom2Click(sender As Object, e As System.EventArgs) Handles BrandsTT.ButtonCustom2Click
        If (BrandsTT.Text.Length = 0) Then
            Exit Sub
        ElseIf (BrandsT.Text.Length = 0) Then
            BrandsT.Text = BrandsTT.Text
        Else
            BrandsT.Text = BrandsT.Text & vbNewLine & BrandsTT.Text
        End If
    End Sub

    Private Sub BrandsTT_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles BrandsTT.ButtonCustomClick
        eCOBrandsFlyOut.Show()
    End Sub

    Private Sub ePBrandsFlyPanelCloseB_Click(sender As Object, e As System.EventArgs) Handles ePBrandsFlyPanelCloseB.Click
        eCOBrandsFlyOut.Close()
    End Sub

    Private Sub ePMain_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes both fly-outs, whichever of them is open.
        If e.KeyChar = Chr(Keys.Escape) Then
            eCOProductsFlyOut.Close()
            eCOBrandsFlyOut.Close()
        End If
    End Sub

    ''' <summary>
    ''' With an empty search, the grid is bound straight to the full products table. Otherwise the
    ''' rows are copied into a new table, and the grid shows a filtered view of that copy.
    ''' </summary>
    Private Sub ProductsTemp_TextChanged(sender As System.Object, e As System.EventArgs) Handles ProductsTemp.TextChanged
        If ProductsTemp.Text = vbNullString Then
            ProductsDGV.DataSource = ePProductsTable
        Else
            ' Clone copies only the schema. ImportRow then copies each row's values into it, so
            ' ePProductsTable itself is never filtered.
            Dim ePDataFrameProductsView As DataTable = ePProductsTable.Clone
            Dim ePDataRowProductsView As DataRow
            For Each ePDataRowProductsView In ePProductsTable.Rows
                ePDataFrameProductsView.ImportRow(ePDataRowProductsView)
            Next
            ' ePDataTableView is shared with the brands filter, so each new filter replaces the
            ' view the field held before.
            ePDataTableView = New DataView(ePDataFrameProductsView)
            ' Single quotes are doubled so the typed text stays inside the filter literal, and [, ],
            ' * and % are each wrapped in brackets to match literally. For example, it's becomes
            ' it''s and 50% becomes 50[%]. The surrounding % signs match the text anywhere in the
            ' name.
            ePDataTableView.RowFilter = "[Products] Like '%" + System.Text.RegularExpressions.Regex.Replace(ProductsTemp.Text, "[\[\]*%]", "[$0]").Replace("'", "''") + "%'"
            ProductsDGV.DataSource = ePDataTableView
        End If
    End Sub

    ''' <summary>
    ''' Same filtering as the products search, applied to ePBrandsTable and its Brands column.
    ''' </summary>
    Private Sub BrandsTemp_TextChanged(sender As Object, e As System.EventArgs) Handles BrandsTemp.TextChanged
        If BrandsTemp.Text = vbNullString Then
            BrandsDGV.DataSource = ePBrandsTable
        Else
            Dim ePDataFrameBrandsView As DataTable = ePBrandsTable.Clone
            Dim ePDataRowBrandsView As DataRow
            For Each ePDataRowBrandsView In ePBrandsTable.Rows
                ePDataFrameBrandsView.ImportRow(ePDataRowBrandsView)
            Next
            ePDataTableView = New DataView(ePDataFrameBrandsView)
            ePDataTableView.RowFilter = "[Brands] Like '%" + System.Text.RegularExpressions.Regex.Replace(BrandsTemp.Text, "[\[\]*%]", "[$0]").Replace("'", "''") + "%'"
            BrandsDGV.DataSource = ePDataTableView
        End If
    End Sub

    ''' <summary>
    ''' ProductsT is rebuilt from scratch from the rows that are checked in the grid as it stands,
    ''' in grid order and joined by newlines, so rows hidden by the current filter are left out. For
    ''' example, X checked, Y unchecked and Z checked give "X", a newline, then "Z".
    ''' </summary>
    Private Sub ePProductsFlyPanelSelectB_Click(sender As System.Object, e As System.EventArgs) Handles ePProductsFlyPanelSelectB.Click
        ProductsT.Text = ""
        Dim eDProductsRow As DataGridViewRow
        For Each eDProductsRow In ProductsDGV.Rows
            ' AndAlso stops the test at a DBNull cell, so it counts as unchecked and is never
            ' converted to Boolean.
            If Not IsDBNull(eDProductsRow.Cells("SelectProducts").Value) AndAlso eDProductsRow.Cells("SelectProducts").Value Then
                If (ProductsT.Text.Length = 0) Then
                    ProductsT.Text = eDProductsRow.Cells("Products").Value
                Else
                    ProductsT.Text = ProductsT.Text & vbNewLine & eDProductsRow.Cells("Products").Value
                End If
            End If
        Next
        eCOProductsFlyOut.Close()
    End Sub

    ''' <summary>
    ''' Same selection rule for brands: only checked rows visible in BrandsDGV are joined into
    ''' BrandsT, and the fly-out then closes.
    ''' </summary>
    Private Sub ePBrandsFlyPanelSelectB_Click(sender As System.Object, e As System.EventArgs) Handles ePBrandsFlyPanelSelectB.Click
        BrandsT.Text = ""
        Dim eDBrandsRow As DataGridViewRow
        For Each eDBrandsRow In BrandsDGV.Rows
            If Not IsDBNull(eDBrandsRow.Cells("SelectBrands").Value) AndAlso eDBrandsRow.Cells("SelectBrands").Value Then
                If (BrandsT.Text.Length = 0) Then
                    BrandsT.Text = eDBrandsRow.Cells("Brands").Value
                Else
                    BrandsT.Text = BrandsT.Text & vbNewLine & eDBrandsRow.Cells("Brands").Value
                End If
            End If
        Next
        eCOBrandsFlyOut.Close()
    End Sub

End Class

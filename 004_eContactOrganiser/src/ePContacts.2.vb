' Sets up the main contacts form and the whole program's start-up: a start check, global setup,
' binding the contacts table to the grid, then filling pick lists, autocomplete sources and the
' product and brand selection tables from that table's distinct values. Load also hides the detail
' columns, numbers the row headers and starts the form from the first selected row. Numeric fields
' accept only digits and backspace, closing this form ends the application, and a button toggles a
' full-width grid view.
Imports eContactOrganiser.eContactOrganiser, eContactOrganiser.eContactOrganiser_Datasets
Imports dalsaTra.dalsaTraGlobal, dalsaTra.dalsaTraGlobal_Datasets
Imports System.Globalization, System.Threading, System.IO
Partial Public Class ePContacts
    Inherits Telerik.WinControls.UI.RadForm

    Public WithEvents eCOBrandsFlyOut As DevComponents.DotNetBar.Controls.Flyout

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the check returns True, End stops the program at once, before any globals, data or
        ' controls are set up.
        If eCOInstanceCheck() = True Then End
        eCOGlobalsInitialisation()
        ' Binding must come before ePArrayInitialisation, which judges whether there is data by
        ' the grid's selected rows.
        ePDataGrid.DataSource = ePContactsTable : ePDataGrid.Refresh()
        ePArrayInitialisation()
        ePPhotoT.Enabled = False
        ePVisitingCardT.Enabled = False
        ePSaveB.Enabled = False
        ePCancelB.Enabled = False

        If ePDataGrid.SelectedRows.Count > 0 Then
            ePDataGrid.Rows(0).Selected = True
        End If
        ePDataGrid.Columns.Item("ID").Visible = False
        ePDataGrid.Columns.Item("Company").Visible = False
        ePDataGrid.Columns.Item("Designation").Visible = False
        ePDataGrid.Columns.Item("City").Visible = False
        ePDataGrid.Columns.Item("State").Visible = False
        ePDataGrid.Columns.Item("Country").Visible = False
        ePDataGrid.Columns.Item("Zip").Visible = False
        ePDataGrid.Columns.Item("Address").Visible = False
        ePDataGrid.Columns.Item("Website").Visible = False
        ePDataGrid.Columns.Item("Email-2").Visible = False
        ePDataGrid.Columns.Item("Mobile-2").Visible = False
        ePDataGrid.Columns.Item("Fax").Visible = False
        ePDataGrid.Columns.Item("Photo").Visible = False
        ePDataGrid.Columns.Item("Visiting Card").Visible = False
        ePDataGrid.Columns.Item("Note").Visible = False
        ePDataGrid.Columns.Item("Created").Visible = False
        ePDataGrid.Columns.Item("Modified").Visible = False
        AddHandler ePDataGrid.RowPostPaint, AddressOf eCODGVRowHeaderNo
        ' The cell-click handler is reused, and only when a row is selected, so the form starts in
        ' the same state as after clicking that row.
        If ePDataGrid.SelectedRows.Count > 0 Then ePDataGrid_CellClick(sender, e)

        ' The title bar's help button is made visible and given the first image of eOImage.
        FormElement.TitleBar.HelpButton.Visibility = Telerik.WinControls.ElementVisibility.Visible
        FormElement.TitleBar.HelpButton.Alignment = ContentAlignment.MiddleCenter
        FormElement.TitleBar.HelpButton.Image = eOImage.Images.Item(0)

        ePSearchT.Focus()
    End Sub
    Private Sub ePArrayInitialisation()
        ' An empty grid has no selected row, so this shows an error and skips filling every list
        ' below.
        If ePDataGrid.SelectedRows.Count <= 0 Then
            eOMsgBoxOk("No Data To Show", MessageBoxIcon.Error, "Check Data In Database : ePContacts.ePDB")
            Exit Sub
        End If
        eCOGetDistinctTableColumnDataInComboBox(GroupTT, ePContactsTable, "Group")
        eCOGetDistinctTableColumnDataInComboBox(CompanyTT, ePContactsTable, "Company")
        eCOGetDistinctTableColumnDataInComboBox(CityTT, ePContactsTable, "City")
        eCOGetDistinctTableColumnDataInComboBox(StateTT, ePContactsTable, "State")
        eCOGetDistinctTableColumnDataInComboBox(CountryTT, ePContactsTable, "Country")
        eCOGetDistinctTableColumnDataInComboBox(ZipTT, ePContactsTable, "Zip")
        ' A new combo box, which starts empty, is made for each column, so its Items hold only
        ' that column's distinct values before they are copied into the text box's autocomplete
        ' list.
        ePCombobox = New DevComponents.DotNetBar.Controls.ComboBoxEx
        eCOGetDistinctTableColumnDataInComboBox(ePCombobox, ePContactsTable, "Designation")
        For Each lInpt In ePCombobox.Items
            DesignationT.AutoCompleteCustomSource.Add(lInpt)
        Next
        ' ToTable with True keeps one row per distinct Products value; rows that are null or empty
        ' are then deleted.
        ePProductsTable = ePContactsTable.DefaultView.ToTable(True, {"Products"})
        ePProductsTable.AsEnumerable.Where(Function(r) r.IsNull("Products") Or r.Field(Of String)("Products") = "").ToList.ForEach(Sub(q) q.Delete())
        ' AcceptChanges removes the deleted rows from the table for good, so the grid does not
        ' show them.
        ePProductsTable.AcceptChanges()
        ' The added Boolean Select column starts null in every row.
        ePProductsTable.Columns.Add(New DataColumn("Select", Type.GetType("System.Boolean")))
        ePCombobox = New DevComponents.DotNetBar.Controls.ComboBoxEx
        eCOGetDistinctTableColumnDataInComboBox(ePCombobox, ePContactsTable, "Products")
        For Each lInpt In ePCombobox.Items
            ProductsTT.AutoCompleteCustomSource.Add(lInpt)
        Next
        ProductsDGV.DataSource = ePProductsTable

        ' Brands are handled exactly like Products: distinct values, blanks removed, a Select
        ' column added, then the table is bound to BrandsDGV.
        ePBrandsTable = ePContactsTable.DefaultView.ToTable(True, {"Brands"})
        ePBrandsTable.AsEnumerable.Where(Function(r) r.IsNull("Brands") Or r.Field(Of String)("Brands") = "").ToList.ForEach(Sub(q) q.Delete())
        ePBrandsTable.AcceptChanges()
        ePBrandsTable.Columns.Add(New DataColumn("Select", Type.GetType("System.Boolean")))
        ePCombobox = New DevComponents.DotNetBar.Controls.ComboBoxEx
        eCOGetDistinctTableColumnDataInComboBox(ePCombobox, ePContactsTable, "Brands")
        For Each lInpt In ePCombobox.Items
            BrandsTT.AutoCompleteCustomSource.Add(lInpt)
        Next
        BrandsDGV.DataSource = ePBrandsTable
    End Sub
    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form ends the whole application, including any other open forms. Mono's
        ' Application.Exit closes this form again without the guard .NET has, so not from there.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub
    Private Sub eP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZipT.KeyPress, Mobile2T.KeyPress, Mobile1T.KeyPress, FaxT.KeyPress, Phone1T.KeyPress, ZipTT.KeyPress
        ' Keys.D0 to Keys.D9 equal the character codes of '0' to '9' (48 to 57), and Keys.Back is
        ' 8, so '-' (45) or 'a' (97) is marked handled and never reaches the box.
        If Asc(e.KeyChar) <> Keys.Back Then If Asc(e.KeyChar) < Keys.D0 Or Asc(e.KeyChar) > Keys.D9 Then e.Handled = True
    End Sub
    Private Sub ePShowFullDataGridB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ePShowFullDataGridB.Click
        ' Collapsing Panel2 gives the split container over to the grid; the button's icon swaps
        ' between Collapse and Expand to match.
        If ePSplitContainer.Panel2Collapsed = False Then
            ePSplitContainer.Panel2Collapsed = True
            ' The resource name is prefixed with this form's namespace; if no such resource is
            ' embedded, the stream is Nothing and creating the Icon throws.
            ' The icon shown until now is released before it is replaced.
            ePShowFullDataGridB.Icon.Dispose()
            ePShowFullDataGridB.Icon = New Icon(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(Me.GetType, "Collapse.ico"))
            ' Fill docking stretches the group panel and grid over the freed space; None in the
            ' other branch returns them to their fixed size and position.
            GroupPanel1.Dock = DockStyle.Fill : ePDataGrid.Dock = DockStyle.Fill
        Else
            ePSplitContainer.Panel2Collapsed = False
            ePShowFullDataGridB.Icon.Dispose()
            ePShowFullDataGridB.Icon = New Icon(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(Me.GetType, "Expand.ico"))
            GroupPanel1.Dock = DockStyle.None : ePDataGrid.Dock = DockStyle.None
        End If
    End Sub
End Class

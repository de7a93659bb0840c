' Runs the Change, Cancel, Save and Delete buttons of the contact form, switching it between a
' locked browse mode and an edit mode. Change unlocks the detail boxes and sets ePISDataChange,
' while ePISDataAdd is set outside this file. Save reads those two flags to decide whether to fill
' a new row from ePContactsTable.NewRow or edit the row found by its ID. Both Save and Delete work
' through the shared ePDataRow array and then call UpdateDataBase. Cancel and Save undo every
' control change that Change makes, and each ends by calling ePDataGrid_CellClick so the form
' reacts as if the grid row were clicked again.
Imports dalsaTra.dalsaTraGlobal
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Imports System.Linq
Imports System.IO

Partial Public Class ePContacts
    Inherits Telerik.WinControls.UI.RadForm

    ''' <summary>
    ''' Puts the form into edit mode for the contact on display. New, Change, Delete, the grid and
    ''' search stay disabled until Save or Cancel turns them back on, so the shown record can't
    ''' change in mid-edit.
    ''' </summary>
    Private Sub ePChangeB_Click(sender As Object, e As EventArgs) Handles ePChangeB.Click
        ePISDataChange = True
        ' Enable Data Input Controls
        GroupTT.Enabled = True
        ePNewB.Enabled = False
        ePChangeB.Enabled = False
        ePDeleteB.Enabled = False
        ePDataGrid.Enabled = False
        ePPhotoT.Enabled = True
        ePVisitingCardT.Enabled = True
        ePSearchT.Enabled = False
        ' This only fills the visible field, and Save stamps the Modified column with its own
        ' DateTime.Today.
        ModifiedT.Text = Date.Today

        ' The loop only reaches TextBoxX controls that are direct children of ePDetailsG, so NoteT
        ' is unlocked by name below.
        For Each ctl As TextBoxX In ePDetailsG.Controls.OfType(Of TextBoxX)()
            ctl.ReadOnly = False
            ctl.BackColor = Color.White
        Next
        NoteT.ReadOnly = False

        ' Sends the read-only T boxes behind the TT editors that take their input wherever they
        ' overlap. Cancel and Save reverse this with BringToFront.
        GroupT.SendToBack()
        CompanyT.SendToBack()
        StateT.SendToBack()
        ZipT.SendToBack()
        CityT.SendToBack()
        CountryT.SendToBack()

        ' Trigerring DropDwnBox
        ePSaveB.Enabled = True
        ePCancelB.Enabled = True
        ' Each TT box is cleared first so that setting SelectedText inserts the current value as
        ' the whole text. For example, GroupT "Suppliers" leaves GroupTT showing exactly
        ' "Suppliers".
        GroupTT.Text = ""
        ZipTT.Text = ""
        StateTT.Text = ""
        CountryTT.Text = ""
        CityTT.Text = ""
        CompanyTT.Text = ""
        GroupTT.SelectedText = GroupT.Text
        ZipTT.SelectedText = ZipT.Text
        StateTT.SelectedText = StateT.Text
        CountryTT.SelectedText = CountryT.Text
        CityTT.SelectedText = CityT.Text
        CompanyTT.SelectedText = CompanyT.Text
        ProductsTT.Visible = True
        ' Top and Height move together so the bottom edge stays at 120 (30 + 90 here, 10 + 110 in
        ' browse mode), leaving room above for ProductsTT.
        ProductsT.Top = 30
        ProductsT.Height = 90
        ProductsT.ReadOnly = True
        BrandsTT.Visible = True
        BrandsT.Top = 30
        BrandsT.Height = 90
        BrandsT.ReadOnly = True
        ePSearchT.Text = ""

        GroupT.Focus()

    End Sub

    ''' <summary>
    ''' Leaves edit or add mode without writing anything and clears both mode flags and
    ''' ePInputValidity.
    ''' </summary>
    Private Sub ePCancelB_Click(sender As Object, e As EventArgs) Handles ePCancelB.Click
        ' Disable Data Input Controls
        GroupTT.Enabled = False
        ePISDataAdd = False
        ePISDataChange = False
        ePNewB.Enabled = True
        ePChangeB.Enabled = True
        ePDeleteB.Enabled = True
        ePDataGrid.Enabled = True
        ePSaveB.Enabled = False
        ePCancelB.Enabled = False
        ePPhotoT.Enabled = False
        ePVisitingCardT.Enabled = False
        ePSearchT.Enabled = True
        ePInputValidity = False

        For Each ctl As TextBoxX In ePDetailsG.Controls.OfType(Of TextBoxX)()
            ctl.ReadOnly = True
            ctl.BackColor = Color.Gainsboro
        Next
        NoteT.ReadOnly = True

        GroupT.BringToFront()
        CompanyT.BringToFront()
        StateT.BringToFront()
        ZipT.BringToFront()
        CityT.BringToFront()
        CountryT.BringToFront()

        ProductsTT.Visible = False
        ProductsT.Top = 10
        ProductsT.Height = 110
        ProductsT.ReadOnly = True
        BrandsTT.Visible = False
        BrandsT.Top = 10
        BrandsT.Height = 110
        BrandsT.ReadOnly = True

        ' Reruns the grid's CellClick handler with this button's sender and args so the form
        ' reacts as if the selected row were clicked again.
        ePDataGrid_CellClick(sender, e)
        ePSearchT.Focus()
    End Sub


    ''' <summary>
    ''' Stores the form's values in ePContactsTable and then returns the form to browse mode.
    ''' </summary>
    Private Sub ePSaveB_Click(sender As Object, e As EventArgs) Handles ePSaveB.Click
        ' Check Input Validity - User inputs in artl ctls
        If eOInputValidityCheck("Enter Valid Details", NameT, Mobile1T, Email1T, GroupTT) = False Then
            Exit Sub

        End If

        ' If neither flag is set, no row is touched, but UpdateDataBase and the mode reset below
        ' still run.
        If ePISDataAdd Then
            ' NewRow only builds a row with the table's schema. It joins the table at Rows.Add
            ' further down, so if a conversion throws first, no partial row is added.
            ePDataRow(0) = ePContactsTable.NewRow
            '  check with text bxes
            If GroupTT.Text = "" Then
                ePDataRow(0)("Group") = ""
            Else
                ePDataRow(0)("Group") = GroupTT.Text
            End If

            If NameT.Text = "" Then
                ePDataRow(0)("Name") = ""
            Else
                ePDataRow(0)("Name") = NameT.Text
            End If
            If DesignationT.Text = "" Then
                ePDataRow(0)("Designation") = ""
            Else
                ePDataRow(0)("Designation") = DesignationT.Text
            End If
            If Mobile1T.Text = "" Then
                ePDataRow(0)("Mobile-1") = 0
            Else
                ePDataRow(0)("Mobile-1") = Convert.ToDouble(Mobile1T.Text)
            End If
            If Email1T.Text = "" Then
                ePDataRow(0)("Email-1") = ""
            Else
                ePDataRow(0)("Email-1") = Email1T.Text
            End If
            If CompanyTT.Text = "" Then
                ePDataRow(0)("Company") = ""
            Else
                ePDataRow(0)("Company") = CompanyTT.Text
            End If
            If CityTT.Text = "" Then
                ePDataRow(0)("City") = ""
            Else
                ePDataRow(0)("City") = CityTT.Text
            End If
            If StateTT.Text = "" Then
                ePDataRow(0)("State") = ""
            Else
                ePDataRow(0)("State") = StateTT.Text
            End If
            If CountryTT.Text = "" Then
                ePDataRow(0)("Country") = ""
            Else
                ePDataRow(0)("Country") = CountryTT.Text
            End If
            If ZipTT.Text = "" Then
                ePDataRow(0)("Zip") = 0
            Else
                ePDataRow(0)("Zip") = Convert.ToDouble(ZipTT.Text)
            End If

            If AddressT.Text = "" Then
                ePDataRow(0)("Address") = ""
            Else
                ePDataRow(0)("Address") = AddressT.Text
            End If
            If WebsiteT.Text = "" Then
                ePDataRow(0)("Website") = ""
            Else
                ePDataRow(0)("Website") = WebsiteT.Text
            End If
            If Email2T.Text = "" Then
                ePDataRow(0)("Email-2") = ""
            Else
                ePDataRow(0)("Email-2") = Email2T.Text
            End If
            If Phone1T.Text = "" Then
                ePDataRow(0)("Phone-1") = 0
            Else
                ePDataRow(0)("Phone-1") = Convert.ToDouble(Phone1T.Text)
            End If
            If FaxT.Text = "" Then
                ePDataRow(0)("Fax") = 0
            Else
                ePDataRow(0)("Fax") = Convert.ToDouble(FaxT.Text)
            End If
            If Mobile2T.Text = "" Then
                ePDataRow(0)("Mobile-2") = 0
            Else
                ePDataRow(0)("Mobile-2") = Convert.ToDouble(Mobile2T.Text)
            End If
            If NoteT.Text = "" Then
                ePDataRow(0)("Note") = ""
            Else
                ePDataRow(0)("Note") = NoteT.Text
            End If
            If ProductsT.Text = "" Then
                ePDataRow(0)("Products") = ""
            Else
                ' Products and Brands are stored upper-cased, so "pumps" becomes "PUMPS".
                ePDataRow(0)("Products") = ProductsT.Text.ToUpper
            End If
            If BrandsT.Text = "" Then
                ePDataRow(0)("Brands") = ""
            Else
                ePDataRow(0)("Brands") = BrandsT.Text.ToUpper
            End If
            ' Created is assigned again below from CreatedT.Text, and that later value is the one
            ' held when the row is added.
            ePDataRow(0)("Created") = System.DateTime.Today

            ' Without an image, Photo is left unassigned and the new row keeps the column's
            ' default.
            If ePPhotoPB.Image IsNot Nothing Then
                ePMemoryStream = New MemoryStream
                ' Encodes the image in its own RawFormat so the stored bytes keep the format the
                ' picture was loaded in.
                ePPhotoPB.Image.Save(ePMemoryStream, ePPhotoPB.Image.RawFormat)
                ePImage = ePMemoryStream.GetBuffer
                ePDataRow(0)("Photo") = ePImage
            Else
            End If
            If ePVisitingCardPB.Image IsNot Nothing Then
                ePMemoryStream = New MemoryStream
                ePVisitingCardPB.Image.Save(ePMemoryStream, ePVisitingCardPB.Image.RawFormat)
                ePImage = ePMemoryStream.GetBuffer
                ePDataRow(0)("Visiting Card") = ePImage
            Else
            End If

            ' The same fixed owner tag is written on add and on change.
            ePDataRow(0)("Database Owner") = "eProjects"
            ePDataRow(0)("Created") = CreatedT.Text

            ePContactsTable.Rows.Add(ePDataRow(0))
        ElseIf ePISDataChange Then
            ' Looks up the edited row by the ID in IDT and writes into the first match in place.
            ' IDT must therefore hold the ID of the record being shown.
            ePDataRow = ePContactsTable.Select("ID=" & IDT.Text)
            If GroupTT.Text = "" Then
                ePDataRow(0)("Group") = ""
            Else
                ePDataRow(0)("Group") = GroupTT.Text
            End If
            If NameT.Text = "" Then
                ePDataRow(0)("Name") = ""
            Else
                ePDataRow(0)("Name") = NameT.Text
            End If
            If DesignationT.Text = "" Then
                ePDataRow(0)("Designation") = ""
            Else
                ePDataRow(0)("Designation") = DesignationT.Text
            End If
            If Mobile1T.Text = "" Then
                ePDataRow(0)("Mobile-1") = 0
            Else
                ePDataRow(0)("Mobile-1") = Convert.ToDouble(Mobile1T.Text)
            End If
            If Email1T.Text = "" Then
                ePDataRow(0)("Email-1") = ""
            Else
                ePDataRow(0)("Email-1") = Email1T.Text
            End If
            If CompanyTT.Text = "" Then
                ePDataRow(0)("Company") = ""
            Else
                ePDataRow(0)("Company") = CompanyTT.Text
            End If
            If CityTT.Text = "" Then
                ePDataRow(0)("City") = ""
            Else
                ePDataRow(0)("City") = CityTT.Text
            End If
            If StateTT.Text = "" Then
                ePDataRow(0)("State") = ""
            Else
                ePDataRow(0)("State") = StateTT.Text
            End If
            If CountryTT.Text = "" Then
                ePDataRow(0)("Country") = ""
            Else
                ePDataRow(0)("Country") = CountryTT.Text
            End If
            If ZipTT.Text = "" Then
                ePDataRow(0)("Zip") = 0
            Else
                ePDataRow(0)("Zip") = Convert.ToDouble(ZipTT.Text)
            End If
            If AddressT.Text = "" Then
                ePDataRow(0)("Address") = ""
            Else
                ePDataRow(0)("Address") = AddressT.Text
            End If
            If WebsiteT.Text = "" Then
                ePDataRow(0)("Website") = ""
            Else
                ePDataRow(0)("Website") = WebsiteT.Text
            End If
            If Email2T.Text = "" Then
                ePDataRow(0)("Email-2") = ""
            Else
                ePDataRow(0)("Email-2") = Email2T.Text
            End If
            If Phone1T.Text = "" Then
                ePDataRow(0)("Phone-1") = 0
            Else
                ePDataRow(0)("Phone-1") = Convert.ToDouble(Phone1T.Text)
            End If
            If FaxT.Text = "" Then
                ePDataRow(0)("Fax") = 0
            Else
                ePDataRow(0)("Fax") = Convert.ToDouble(FaxT.Text)
            End If
            If Mobile2T.Text = "" Then
                ePDataRow(0)("Mobile-2") = 0
            Else
                ePDataRow(0)("Mobile-2") = Convert.ToDouble(Mobile2T.Text)
            End If
            If NoteT.Text = "" Then
                ePDataRow(0)("Note") = ""
            Else
                ePDataRow(0)("Note") = NoteT.Text
            End If
            If ProductsT.Text = "" Then
                ePDataRow(0)("Products") = ""
            Else
                ePDataRow(0)("Products") = ProductsT.Text.ToUpper
            End If
            If BrandsT.Text = "" Then
                ePDataRow(0)("Brands") = ""
            Else
                ePDataRow(0)("Brands") = BrandsT.Text.ToUpper
            End If

            ' Only Modified is stamped on a change, and Created keeps its earlier value.
            ePDataRow(0)("Database Owner") = "eProjects"
            ePDataRow(0)("Modified") = System.DateTime.Today

            ' With no image loaded, the row keeps whatever Photo it already had, so an empty
            ' picture box never clears a stored image.
            If ePPhotoPB.Image IsNot Nothing Then
                ePMemoryStream = New MemoryStream
                ePPhotoPB.Image.Save(ePMemoryStream, ePPhotoPB.Image.RawFormat)
                ePImage = ePMemoryStream.GetBuffer
                ePDataRow(0)("Photo") = ePImage
            Else

            End If
            If ePVisitingCardPB.Image IsNot Nothing Then
                ePMemoryStream = New MemoryStream
                ePVisitingCardPB.Image.Save(ePMemoryStream, ePVisitingCardPB.Image.RawFormat)
                ePImage = ePMemoryStream.GetBuffer
                ePDataRow(0)("Visiting Card") = ePImage
            Else
            End If
        End If

        ' Runs after the row is added or edited and before the flags are cleared.
        UpdateDataBase()

        ' Kept for the selection at the end, which follows an add.
        Dim ePWasDataAdd As Boolean = ePISDataAdd
        ' Clears both flags so the next Save only acts after another Change or New.
        ePISDataAdd = False
        ePISDataChange = False

        ' Disable Data Input Controls
        GroupTT.Enabled = False
        ePNewB.Enabled = True
        ePChangeB.Enabled = True
        ePDeleteB.Enabled = True
        ePDataGrid.Enabled = True
        ePSaveB.Enabled = False
        ePCancelB.Enabled = False
        ePPhotoT.Enabled = False
        ePVisitingCardT.Enabled = False
        ePSearchT.Enabled = True

        For Each ctl As TextBoxX In ePDetailsG.Controls.OfType(Of TextBoxX)()
            ctl.ReadOnly = True
            ctl.BackColor = Color.Gainsboro

        Next
        NoteT.ReadOnly = True

        GroupT.BringToFront()
        CompanyT.BringToFront()
        StateT.BringToFront()
        ZipT.BringToFront()
        CityT.BringToFront()
        CountryT.BringToFront()

        ProductsTT.Visible = False
        ProductsT.Top = 10
        ProductsT.Height = 110
        ProductsT.ReadOnly = True
        BrandsTT.Visible = False
        BrandsT.Top = 10
        BrandsT.Height = 110
        BrandsT.ReadOnly = True


        ' Resets ePInputValidity as Cancel does, so the next edit starts from the same state.
        ePInputValidity = False

        ePArrayInitialisation()
        ' After an add, grid row 0 is selected before CellClick runs. After a change, the existing
        ' selection is left as it is.
        If ePWasDataAdd Then
            ePDataGrid.Rows(0).Selected = True
            ePDataGrid_CellClick(sender, e)
        Else
            ePDataGrid_CellClick(sender, e)
        End If

        ePSearchT.Focus()

    End Sub

    ''' <summary>
    ''' Deletes the contact selected in the grid after a Yes/No confirmation and then calls
    ''' UpdateDataBase.
    ''' </summary>
    Private Sub ePDeleteB_Click(sender As Object, e As EventArgs) Handles ePDeleteB.Click
        ' With no grid row selected there is nothing to delete, so the handler returns at once.
        If ePDataGrid.SelectedRows.Count = 0 Then
            Exit Sub
        End If


        ' The ID comes from the ID cell of the first selected grid row and is built into a
        ' DataTable.Select filter.
        ePDataRow = ePContactsTable.Select("[ID] =" & ePDataGrid.SelectedRows(0).Cells("ID").Value & "")
        If ePDataRow IsNot Nothing Then
            ' The prompt shows the contact's Name on the first line so the user can confirm which
            ' record goes.
            If eOMsgBoxYesNo(ePDataRow(0)("Name") & vbNewLine & _
                             "Delete Contact Details?", MessageBoxIcon.Question, "") = Windows.Forms.DialogResult.Yes Then

                ' Delete only marks the row as deleted, and UpdateDataBase is then called right
                ' after.
                ePDataRow(0).Delete()
                UpdateDataBase()
            Else

            End If

        Else
            eOMsgBoxOk("Select Contact To Delete", MessageBoxIcon.Error, "Select From List")

        End If

        ' If a selection still remains, the first grid row becomes the selected one before
        ' CellClick runs.
        If ePDataGrid.SelectedRows.Count > 0 Then
            ePDataGrid.Rows(0).Selected = True
        End If
        ePDataGrid_CellClick(sender, e)
        ePSearchT.Focus()

    End Sub


End Class

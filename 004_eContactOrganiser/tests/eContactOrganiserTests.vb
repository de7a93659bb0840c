Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Mono.Data.Sqlite
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests drive the real ePContacts form against the database file beside the program. The assembly
''' attribute turns off parallel runs because every test rewrites the same file, the module's Shared
''' flags and the open-forms list. xUnit builds a new instance for each test and disposes it
''' afterwards, so the constructor and Dispose bracket every test.
''' </summary>
Public Class eContactOrganiserTests
    Implements IDisposable

    ''' <summary>
    ''' This is the folder of the assembly that holds ePContacts. The database, its sample copy and
    ''' the backup file all live here.
    ''' </summary>
    Private Shared ReadOnly eDir As String = Path.GetDirectoryName(GetType(ePContacts).Assembly.Location)
    ''' <summary>
    ''' This is the same file name the module joins to My.Application.Info.DirectoryPath. The tests
    ''' open it with the Sqlite provider to set up and check data.
    ''' </summary>
    Private Shared ReadOnly eDB As String = Path.Combine(eDir, "ePContacts.ePDB")
    Private eForm As ePContacts
    ' Closes a modal window left unanswered for two ticks, so a broken job fails instead of hanging.
    Private ReadOnly eWatchdog As New Timer With {.Interval = 1500}
    ''' <summary>
    ''' This holds the modal form the watchdog saw on its previous tick. A box still first among
    ''' modal forms one tick later is closed, so it lives between 1.5 and 3 seconds.
    ''' </summary>
    Private eUnanswered As Form

    ' Each test starts from the sample database, beside the program as My.Application.Info sees it.
    Public Sub New()
        ' Setting the private m_AssemblyInfo makes My.Application.Info describe the ePContacts
        ' assembly. Its DirectoryPath is then eDir, and the connection string built in
        ' eCOGlobalsInitialisation names eDB.
        GetType(ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(
            Global.eContactOrganiser.My.MyProject.Application, New AssemblyInfo(GetType(ePContacts).Assembly))
        ' Each test starts from the three sample contacts, whatever an earlier test saved or
        ' deleted.
        File.Copy(Path.Combine(eDir, "ePContacts.sample"), eDB, True)
        ' With no backup present, the restore button first reports the backup missing. File.Delete
        ' does nothing when the file is absent.
        File.Delete(Path.Combine(eDir, "ePContacts.bak"))
        ' These module flags are Shared and outlive a test's form, so a New or Change left open by
        ' one test would otherwise carry into the next.
        Global.eContactOrganiser.eContactOrganiser.ePISDataAdd = False
        Global.eContactOrganiser.eContactOrganiser.ePISDataChange = False
        AddHandler eWatchdog.Tick,
            Sub()
                ' Only the first modal form is watched, so a nested box is reached after its owner
                ' is gone.
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal)
                ' The box is closed only when it is the same one seen a tick earlier. A box
                ' answered within one tick is left to its answerer.
                If box IsNot Nothing AndAlso box Is eUnanswered Then box.Close()
                eUnanswered = box
            End Sub
        eWatchdog.Start()
    End Sub

    ''' <summary>
    ''' The watchdog goes first, so it cannot close anything while the form is torn down.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        eWatchdog.Dispose()
        ' eForm is only the form from the latest Start. A test that disposes its own form and
        ' starts another leaves the new one here.
        If eForm IsNot Nothing Then eForm.Hide() : eForm.Dispose()
    End Sub

    Private Function Start() As ePContacts
        eForm = New ePContacts
        eForm.Show()
        ' Pumping pending messages lets work queued while showing the form finish before the test
        ' reads the grid and fields.
        Application.DoEvents()
        Return eForm
    End Function

    ''' <summary>
    ''' Query uses its own connection, separate from the form's OleDb one. Fill opens and closes it,
    ''' and DELETE or UPDATE text returns an empty table.
    ''' </summary>
    Private Shared Function Query(sql As String) As DataTable
        Using c As New SqliteConnection("Data Source=" & eDB), a As New SqliteDataAdapter(sql, c)
            Dim t As New DataTable
            a.Fill(t)
            Return t
        End Using
    End Function

    ' Clicks the tool button (ButtonItem) or field button (TextBoxX custom button) of that name.
    Private Sub Click(name As String, Optional inside As Control = Nothing)
        ' With inside left Nothing, the whole form is searched. Passing a field limits the search,
        ' so the shared name ButtonCustom reaches that field's own button.
        CType(If(inside, eForm).Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ' Answers the next modal window that has a control of that name: hands it to act, which closes it.
    Private Shared Sub Answer(controlName As String, act As Action(Of Form))
        ' The timer polls every 100 ms. A modal window runs its own message loop, so ticks keep
        ' arriving while ShowDialog blocks the test's click. Answers must therefore be queued
        ' before the action that shows the box.
        Dim eTimer As New Timer With {.Interval = 100}
        AddHandler eTimer.Tick,
            Sub()
                ' The list is a snapshot, because act closes the box and changes OpenForms during
                ' the loop.
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.Modal AndAlso box.Controls.Find(controlName, True).Length > 0 Then
                        ' Stopping before act means each call answers exactly one window.
                        eTimer.Stop()
                        act(box)
                        Exit For
                    End If
                Next
            End Sub
        eTimer.Start()
    End Sub

    ' Answers the next message box with its button of that name, keeping the message it showed.
    Private Shared Sub ClickInBox(buttonName As String, shown As List(Of String))
        Answer(buttonName, Sub(box)
                               ' The text is kept before the click, since the click closes the box
                               ' and its controls.
                               shown.Add(box.Controls.Find("eOMessage", True)(0).Text)
                               CType(box.Controls.Find(buttonName, True)(0), Button).PerformClick()
                           End Sub)
    End Sub


    ' Calls a control's protected On... method, as Windows Forms does for the user's input.
    Private Shared Sub Raise(target As Control, method As String, args As EventArgs)
        ' The method is looked up by name and by the runtime type of args. For example, a
        ' KeyEventArgs finds OnKeyDown(KeyEventArgs), the same path the form's handlers see for
        ' real input.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ' The picture a PictureBox shows once painted: one given by ImageLocation loads when painted.
    Private Shared Function Painted(box As PictureBox) As Image
        Dim until = Date.Now.AddSeconds(5)
        ' An image 16 wide counts as not loaded yet, since the tests see a 16-wide picture where
        ' none is set. The loop gives up after five seconds and returns what is there, so the
        ' assertion fails instead of hanging.
        Do While box.ImageLocation <> "" AndAlso (box.Image Is Nothing OrElse box.Image.Width = 16) AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return box.Image
    End Function

    ' Answers the next file dialog by typing the path as its file name and pressing its Open/Save button.
    Private Shared Sub ChooseFile(fileName As String)
        Dim eTimer As New Timer With {.Interval = 100}
        AddHandler eTimer.Tick,
            Sub()
                ' File dialogs are found by their form type name DialogForm rather than by a
                ' control name.
                Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().Name = "DialogForm")
                If dlg Is Nothing Then Exit Sub
                eTimer.Stop()
                ' The editable drop-down combo is the file-name box, and the accept button then
                ' opens or saves that path.
                dlg.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                CType(dlg.AcceptButton, Button).PerformClick()
            End Sub
        eTimer.Start()
    End Sub

    ' The grid shows only the columns that the form's load leaves visible.
    Private Shared Sub AssertShownColumns(f As ePContacts)
        ' The names come in column order, so a reordered grid fails as well as a hidden or extra
        ' column.
        Dim visible = f.ePDataGrid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.Name)
        Assert.Equal({"Group", "Name", "Email-1", "Phone-1", "Mobile-1", "Products", "Brands", "Database Owner"}, visible)
    End Sub

    <Fact>
    Public Sub StartShowsContactsDetailsAndPickLists()
        Dim f = Start()
        Assert.Equal(3, f.ePDataGrid.Rows.Count)
        AssertShownColumns(f)
        Assert.Equal("Asha Mehta", f.NameT.Text)
        Assert.Equal("Ahmedabad", f.CityT.Text)
        Assert.Equal("asha@example.com", f.Email1T.Text)
        Assert.Equal({"Client", "Vendor"}, f.GroupTT.Items.Cast(Of Object).Select(Function(o) o.ToString))
        ' Three distinct non-empty cities fill the city pick list.
        Assert.Equal(3, f.CityTT.Items.Count)
        ' The products are sorted before comparing, since only the set of products is checked.
        Assert.Equal({"MOTORS", "PUMPS", "VALVES"}, f.ProductsDGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Products").Value)).OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub StartWithAnEmptyTableSaysNoDataToShow()
        ' Emptying the table before Start makes the form's load show its message.
        Query("DELETE FROM ePContacts")
        Dim shown As New List(Of String)
        ' The answer is queued before Start because the box appears modally during Start and would
        ' block it.
        ClickInBox("eOOK", shown)
        Dim f = Start()
        Assert.Equal("No Data To Show", shown.Single())
        Assert.Equal(0, f.ePDataGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ASecondCopyEndsAtOnce()
        ' The path is quoted so a folder with spaces stays one argument to mono.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(eDir, "eContactOrganiser.exe") & """") With {.UseShellExecute = False}
        Using first = Process.Start(info)
            Try
                ' Four seconds lets the first copy finish starting before the second one looks for
                ' it.
                Threading.Thread.Sleep(4000)
                Assert.False(first.HasExited)
                Using second = Process.Start(info)
                    Dim ended = second.WaitForExit(10000)
                    ' A second copy that is still running is killed, so a failure leaves no stray
                    ' process.
                    If Not ended Then second.Kill()
                    Assert.True(ended)
                End Using
                Assert.False(first.HasExited)
            Finally
                ' Finally kills the first copy even when an assertion fails.
                first.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAContactByClickOrArrowKeysShowsItsDetails()
        ' A 3x2 PNG stored as contact 2's photo lets the photo box's width show which contact's
        ' picture is loaded.
        Dim photo As New Bitmap(3, 2), bytes As New MemoryStream
        photo.Save(bytes, Imaging.ImageFormat.Png)
        Using c As New SqliteConnection("Data Source=" & eDB), cmd As New SqliteCommand("UPDATE ePContacts SET Photo = @p WHERE ID = 2", c)
            c.Open()
            cmd.Parameters.AddWithValue("@p", bytes.ToArray())
            cmd.ExecuteNonQuery()
        End Using
        Dim f = Start()
        ' The current cell is set before raising the click, so the form's handler finds row 1
        ' selected. In the event args, column 2 and row 1 are the Name cell.
        f.ePDataGrid.CurrentCell = f.ePDataGrid.Rows(1).Cells("Name")
        Raise(f.ePDataGrid, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
        Assert.Equal({"Ravi Shah", "Example Traders", "Surat", "purchase@example.org", "9800000003", "VALVES", "2"},
                     {f.NameT.Text, f.CompanyT.Text, f.CityT.Text, f.Email2T.Text, f.Mobile2T.Text, f.ProductsT.Text, f.IDT.Text})
        Assert.Equal(3, f.ePPhotoPB.Image.Width)
        ' Contact 2 has no visiting card, so the 16-wide empty picture shows.
        Assert.Equal(16, f.ePVisitingCardPB.Image.Width)
        ' Down moves from row 1 to row 2, Meera Iyer, who has no photo, so width 16 returns.
        Raise(f.ePDataGrid, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Assert.Equal("Meera Iyer", f.NameT.Text)
        Assert.Equal(16, f.ePPhotoPB.Image.Width)
        Raise(f.ePDataGrid, "OnKeyDown", New KeyEventArgs(Keys.Up))
        Assert.Equal("Ravi Shah", f.NameT.Text)
    End Sub

    <Fact>
    Public Sub SearchNarrowsTheGridAndClearingShowsAll()
        Dim f = Start()
        Dim search = f.Controls.Find("ePSearchT", True)(0)
        ' Sura matches only Ravi Shah's city Surat, and his details fill the fields.
        search.Text = "Sura"
        Assert.Equal(1, f.ePDataGrid.Rows.Count)
        Assert.Equal("Ravi Shah", f.NameT.Text)
        AssertShownColumns(f)
        search.Text = "aquaflow"
        Assert.Equal(2, f.ePDataGrid.Rows.Count)
        ' The fragment 98000000 is common to all three contacts' numbers.
        search.Text = "98000000"
        Assert.Equal(3, f.ePDataGrid.Rows.Count)
        search.Text = "50%"
        Assert.Equal(0, f.ePDataGrid.Rows.Count)
        ' An empty search lifts the filter and shows all three rows again.
        search.Text = ""
        Assert.Equal(3, f.ePDataGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub NewContactIsSavedAndAnEmptyNameIsRefused()
        Dim f = Start()
        Click("ePNewB")
        Dim shown As New List(Of String)
        ' The box answered here is the refusal shown when Save meets an empty name.
        ClickInBox("eOOK", shown)
        Click("ePSaveB")
        Assert.Equal("Enter Valid Details", shown.Single())
        Assert.True(f.ePSaveB.Enabled)
        ' The refused save leaves Save enabled and writes no row.
        Assert.Equal(3, Query("SELECT * FROM ePContacts").Rows.Count)
        f.NameT.Text = "Kiran Rao" : f.Mobile1T.Text = "9800000009" : f.Email1T.Text = "kiran@example.com" : f.CompanyTT.Text = "Test Works"
        Click("ePSaveB")
        Dim row = Query("SELECT * FROM ePContacts WHERE Name = 'Kiran Rao'").Rows(0)
        ' Group and City were not typed here, so these values come from the form.
        Assert.Equal({"Vendor", "Test Works", "Ahmedabad", "kiran@example.com"}, {row("Group"), row("Company"), row("City"), row("Email-1")})
        ' Mobile-1 is stored as a number, so 9800000009 reads back as a Double.
        Assert.Equal(9800000009.0, row("Mobile-1"))
        Assert.Equal(Date.Today, row("Created"))
        Assert.False(f.ePSaveB.Enabled)
        f.Hide() : f.Dispose()
        ' Reopening reads the table afresh, proving the fourth row is in the file.
        Assert.Equal(4, Start().ePDataGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChangedContactIsSavedWithTodayAsModified()
        Dim f = Start()
        Click("ePChangeB")
        Assert.False(f.NameT.ReadOnly)
        f.NameT.Text = "Asha M. Mehta"
        Click("ePSaveB")
        Dim row = Query("SELECT * FROM ePContacts WHERE ID = 1").Rows(0)
        Assert.Equal({"Asha M. Mehta", "Sample Pumps Ltd", "Vendor", "Ahmedabad"}, {row("Name"), row("Company"), row("Group"), row("City")})
        Assert.Equal(Date.Today, row("Modified"))
        ' Changing a contact keeps its Created date and sets only Modified.
        Assert.Equal(New Date(2024, 1, 15), row("Created"))
        Assert.Equal(3, Query("SELECT * FROM ePContacts").Rows.Count)
        AssertShownColumns(f)
    End Sub

    <Fact>
    Public Sub CancelDropsTheEdit()
        Dim f = Start()
        Click("ePNewB")
        f.NameT.Text = "Nobody"
        Click("ePCancelB")
        Assert.True(f.NameT.ReadOnly)
        Assert.Equal("Asha Mehta", f.NameT.Text)
        Assert.False(f.ePSaveB.Enabled)
        Assert.True(f.ePNewB.Enabled)
        Assert.Equal(3, Query("SELECT * FROM ePContacts").Rows.Count)
        ' Cancel ends the New, so a later Change saves over the contact.
        Click("ePChangeB")
        f.NameT.Text = "Asha M. Mehta"
        Click("ePSaveB")
        ' Asha Mehta is renamed in place, with no new row and no row lost.
        Assert.Equal({"Asha M. Mehta", "Ravi Shah", "Meera Iyer"}, Query("SELECT Name FROM ePContacts ORDER BY ID").AsEnumerable.Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesOnlyOnYes()
        Dim f = Start()
        Dim shown As New List(Of String)
        ' The first delete is answered No and leaves three rows. The second is answered Yes and
        ' removes the shown contact, the first row.
        ClickInBox("eONo", shown)
        Click("ePDeleteB")
        Assert.Equal(3, Query("SELECT * FROM ePContacts").Rows.Count)
        ClickInBox("eOYes", shown)
        Click("ePDeleteB")
        Assert.Equal({"Asha Mehta" & vbNewLine & "Delete Contact Details?", "Asha Mehta" & vbNewLine & "Delete Contact Details?"}, shown)
        Assert.Equal({"Ravi Shah", "Meera Iyer"}, Query("SELECT Name FROM ePContacts").AsEnumerable.Select(Function(r) r(0)))
        Assert.Equal(2, f.ePDataGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub CopyToExcelWritesAnHtmlTableOfAllContacts()
        Dim f = Start()
        ' The old export is deleted first, so the file read below can only come from this click.
        Dim xls = Path.Combine(Path.GetTempPath(), "eCOContacts.xls"), shown As New List(Of String)
        File.Delete(xls)
        ' Both answers are queued together: the file dialog comes first, then the success message.
        ChooseFile(xls)
        ClickInBox("eOOK", shown)
        Click("ePCopyToExcelB")
        Dim html = File.ReadAllText(xls)
        Assert.StartsWith("<Table border=1  width=100%><tr><th valign=middle>ID</th><th valign=middle>Group</th>", html)
        ' The export has 25 header cells, one for each column, and 3 × 25 = 75 data cells for the
        ' three contacts.
        Assert.Equal(25, html.Split({"<th "}, StringSplitOptions.None).Length - 1)
        Assert.Equal(3 * 25, html.Split({"<td "}, StringSplitOptions.None).Length - 1)
        Assert.Contains("<td align=center>Meera Iyer</td>", html)
        Assert.Equal("Contact Data Is Exported successfully", shown.Single())
    End Sub

    <Fact>
    Public Sub BackupRestoreReplacesTheDatabaseOrSaysTheBackupIsMissing()
        Dim f = Start()
        Dim shown As New List(Of String)
        ClickInBox("eOOK", shown)
        Click("ePBackUpRestoreB")
        Assert.Equal("Backup Files Are Missing", shown.Last())
        ' This builds a backup holding only contact 3, then puts a fresh sample back as the live
        ' database.
        Query("DELETE FROM ePContacts WHERE ID <> 3")
        File.Move(eDB, Path.Combine(eDir, "ePContacts.bak"))
        File.Copy(Path.Combine(eDir, "ePContacts.sample"), eDB)
        ClickInBox("eOOK", shown)
        Click("ePBackUpRestoreB")
        Assert.Equal("Backup Restored", shown.Last())
        ' After the restore, the grid and the file both hold only Meera Iyer.
        Assert.Equal(1, f.ePDataGrid.Rows.Count)
        Assert.Equal("Meera Iyer", f.ePDataGrid.Rows(0).Cells("Name").Value)
        Assert.Equal(1, Query("SELECT * FROM ePContacts").Rows.Count)
    End Sub

    <Fact>
    Public Sub CopyToVCardPutsTheShownContactOnTheClipboard()
        Dim f = Start()
        Click("ePCopyToVCard")
        ' Lines are split on LF and trimmed of tabs and CR, so either line ending compares the
        ' same.
        Dim lines = Clipboard.GetText().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim({ChrW(9), ChrW(13)}))
        ' An empty Mobile-2 is written as 0.
        Assert.Equal({"Item" & vbTab & "Content", "Name" & vbTab & "Asha Mehta", "Company" & vbTab & "Sample Pumps Ltd", "Mobile-1" & vbTab & "9800000001",
                      "Mobile-2" & vbTab & "0", "EmailId" & vbTab & "asha@example.com", "Website" & vbTab & "www.example.com", "City" & vbTab & "Ahmedabad"}, lines)
    End Sub

    <Fact>
    Public Sub PhotoAndCardButtonsLoadOrResetThePicturesWhichAreSaved()
        Dim jpg = Path.Combine(Path.GetTempPath(), "eCOPhoto.jpg")
        Using photo As New Bitmap(5, 4)
            photo.Save(jpg, Imaging.ImageFormat.Jpeg)
        End Using
        Dim f = Start()
        Click("ePChangeB")
        ChooseFile(jpg)
        ' ButtonCustom on a picture field opens a file dialog and shows the chosen file's name.
        Click("ButtonCustom", f.ePPhotoT)
        Assert.Equal("eCOPhoto.jpg", f.ePPhotoT.Text)
        Assert.Equal(5, Painted(f.ePPhotoPB).Width)
        ChooseFile(jpg)
        Click("ButtonCustom", f.ePVisitingCardT)
        Assert.Equal(5, Painted(f.ePVisitingCardPB).Width)
        ' ButtonCustom2 resets the card to the 16-wide empty picture, and that picture is what
        ' gets saved.
        Click("ButtonCustom2", f.ePVisitingCardT)
        Assert.Equal(16, f.ePVisitingCardPB.Image.Width)
        Click("ePSaveB")
        Dim row = Query("SELECT Photo, [Visiting Card] FROM ePContacts WHERE ID = 1").Rows(0)
        ' The stored bytes are decoded back to images: the 5-wide photo and the 16-wide reset
        ' card.
        Assert.Equal(5, Image.FromStream(New MemoryStream(CType(row(0), Byte()))).Width)
        Assert.Equal(16, Image.FromStream(New MemoryStream(CType(row(1), Byte()))).Width)
    End Sub

    <Fact>
    Public Sub EmailButtonShowsAMailToTheAddressOnlyWhenThereIsOne()
        Dim f = Start()
        Dim mailTo As String = Nothing
        Answer("MailTo", Sub(mail)
                             mailTo = mail.Controls.Find("MailTo", True)(0).Text
                             mail.Close()
                         End Sub)
        Click("ButtonCustom", f.Email1T)
        Assert.Equal("asha@example.com", mailTo)
        Dim before = Application.OpenForms.Count
        ' Asha Mehta has no second email, so no mail window opens and the open-form count stays
        ' the same.
        Click("ButtonCustom", f.Email2T)
        Assert.Equal(before, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub ProductsAndBrandsFlyOutsFilterSelectAndAdd()
        Dim f = Start()
        Click("ePNewB")
        Click("ButtonCustom", f.ProductsTT)
        Assert.True(f.ePProductsFlyPanel.Visible)
        ' mp matches only PUMPS, so the filter ignores case and matches part of a word.
        f.ProductsTemp.Text = "mp"
        Assert.Equal({"PUMPS"}, f.ProductsDGV.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Products").Value))
        ' Brackets, * and % in the search text are matched as they are.
        f.ProductsTemp.Text = "m[p"
        Assert.Equal(0, f.ProductsDGV.Rows.Count)
        f.BrandsTemp.Text = "a*b%"
        Assert.Equal(0, f.BrandsDGV.Rows.Count)
        f.ProductsTemp.Text = ""
        Assert.Equal(3, f.ProductsDGV.Rows.Count)
        For Each r As DataGridViewRow In f.ProductsDGV.Rows
            ' Every product but VALVES is ticked, so the select button writes MOTORS and PUMPS.
            If CStr(r.Cells("Products").Value) <> "VALVES" Then r.Cells("SelectProducts").Value = True
        Next
        Click("ePProductsFlyPanelSelectB")
        Assert.False(f.ePProductsFlyPanel.Visible)
        ' Chosen products are joined with vbNewLine in ProductsT.
        Assert.Equal({"MOTORS", "PUMPS"}, f.ProductsT.Text.Split({vbNewLine}, StringSplitOptions.None).OrderBy(Function(s) s))
        f.ProductsTT.Text = "Gears"
        ' ButtonCustom2 adds the typed value as a new last line.
        Click("ButtonCustom2", f.ProductsTT)
        Assert.EndsWith(vbNewLine & "Gears", f.ProductsT.Text)
        Click("ButtonCustom", f.BrandsTT)
        Assert.True(f.ePMakesFlyPanel.Visible)
        Click("ePBrandsFlyPanelCloseB")
        Assert.False(f.ePMakesFlyPanel.Visible)
        f.BrandsTT.Text = "Sample Brand"
        Click("ButtonCustom2", f.BrandsTT)
        Assert.Equal("Sample Brand", f.BrandsT.Text)
    End Sub

    <Fact>
    Public Sub ShowFullGridCollapsesAndRestoresTheDetails()
        Dim f = Start()
        Dim icon = f.ePShowFullDataGridB.Icon
        Click("ePShowFullDataGridB")
        Assert.True(f.ePSplitContainer.Panel2Collapsed)
        Assert.Equal(DockStyle.Fill, f.ePDataGrid.Dock)
        Dim collapseIcon = f.ePShowFullDataGridB.Icon
        ' Each press swaps the button's icon, so the icon's identity shows which state is on.
        Assert.NotSame(icon, collapseIcon)
        Click("ePShowFullDataGridB")
        Assert.False(f.ePSplitContainer.Panel2Collapsed)
        Assert.Equal(DockStyle.None, f.GroupPanel1.Dock)
        Assert.NotSame(collapseIcon, f.ePShowFullDataGridB.Icon)
    End Sub

    <Fact>
    Public Sub NumberFieldsTakeDigitsAndBackspaceOnly()
        Dim f = Start()
        For Each field As Control In {f.Phone1T, f.FaxT, f.Mobile1T, f.Mobile2T, f.ZipT, f.ZipTT}
            ' The digit 7 and backspace (ChrW 8) get through, while plus, minus, a letter and a
            ' space are refused. Handled True means refused.
            Dim refused = "7+-a " & ChrW(8)
            ' Select is lazy, so the key presses are raised only when Assert.Equal walks the
            ' results.
            Dim handled = refused.Select(Function(ch)
                                             Dim e As New KeyPressEventArgs(ch)
                                             Raise(field, "OnKeyPress", e)
                                             Return e.Handled
                                         End Function)
            Assert.Equal({False, True, True, True, True, False}, handled)
        Next
    End Sub

    <Fact>
    Public Sub HelpButtonShowsAboutAndEnablesTheWindowAfter()
        Dim f = Start()
        Dim shownAbout As Boolean
        Answer("eWLicenseeT", Sub(about)
                                  shownAbout = True
                                  about.Close()
                              End Sub)
        ' The help button shows an about box with a licensee field. Afterwards the main form must
        ' be enabled again.
        f.FormElement.TitleBar.HelpButton.PerformClick()
        Assert.True(shownAbout)
        Assert.True(f.Enabled)
    End Sub
End Class

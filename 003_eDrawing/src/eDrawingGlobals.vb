' Holds process-wide state and helpers for an electrical design application: licence, password and
' directory strings, shared OleDb objects, and a table of dialog headings indexed by number. The
' database helpers read whole tables into DataTables or DataSets, write changes back through a
' command builder, and change table structure with DDL text. Most catch blocks report through
' eDrawingMsgBox with a heading taken from eDrawingErrorMsgHeader, so
' eDrawingGlobalsInitialisation has to run before any of them can show a proper title. The module
' also holds AC/DC and earthing formulas, grid filter and row-number handlers, file encryption
' wrappers and file-type registration under HKEY_CLASSES_ROOT. The shared adapter and command
' fields are replaced by every call that uses them, and eDrawingDataSetStore relies on the adapter
' that eDrawingDataTableStore has just left there.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports eDCrypt
Imports System.IO
Imports System.Math
Imports eDGridViewFilterControl
Imports dalsaTra
Imports Microsoft.Win32
Imports ComponentFactory.Krypton.Toolkit
Imports System.Threading

''' <summary>
''' A VB Module's members are shared and can be used without qualification anywhere in the project,
''' so every field below is one process-wide value visible to all forms and threads.
''' </summary>
Module eDrawingGlobals

    '   License Info
    Public eDrawingLicenseKey As String
    Public eDrawingLicenseeName As String = "SAMPLE LICENSEE"
    Public eDrawingAddress As String
    Public eDrawingCity As String
    Public eDrawingContactNo As String
    Public eDrawingEmailID As String
    '   Passwords
    Public eDrawingPWAdmin As String
    Public eDrawingPWGuest As String
    Public eDrawingUserType As String
    Public eDrawingAdmin As String
    Public eDrawingGuest As String
    Public eDrawingAutoLogIn As String
    ''' <summary>
    ''' eDrawingGlobalsInitialisation overwrites this starting value with
    ''' Application.ProductVersion.
    ''' </summary>
    Public eDrawingVersionNo As String = "1.0.0.4"
    ''' <summary>
    ''' ParseExact with the invariant culture and a fixed pattern gives the same date whatever the
    ''' machine's regional settings are.
    ''' </summary>
    Public eDrawingVersionDate As Date = Date.ParseExact("15-11-2019", "dd-MM-yyyy", Globalization.CultureInfo.InvariantCulture)

    '   eDrawing Settings
    Public eDrawingMinimisedState As String
    Public eDrawingMinimisedCalculations As String
    Public eDrawingDefaultLibraryDir As String
    Public eDrawingDefaultProgramDir As String
    Public eDrawingDefaultProjectDir As String
    Public eDrawingDefaultReportDir As String
    Public eDrawingDefaultBackUpDir As String
    '   Database
    Public eDrawingMDBConnection As OleDbConnection
    ''' <summary>
    ''' eDrawingReportExcelCellWrite sends its UPDATE commands through this connection, so it must
    ''' be open before any cell write.
    ''' </summary>
    Public eDrawingReportXLSConnection As OleDbConnection
    ''' <summary>
    ''' Replaced on every eDrawingDataTableStore call; eDrawingDataSetStore then uses it to refill
    ''' the table that was just saved.
    ''' </summary>
    Public eDrawingDataAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Reassigned by eDrawingAlterTable and eDrawingReportExcelCellWrite, so it only ever holds the
    ''' most recent command.
    ''' </summary>
    Public eDrawingDBCommand As OleDbCommand
    Public eDrawingRecordRow() As DataRow
    ''' <summary>
    ''' Built around eDrawingDataAdapter so the adapter gets generated INSERT, UPDATE and DELETE
    ''' commands.
    ''' </summary>
    Public eDrawingCommandbuilder As OleDbCommandBuilder
    Public eDrawingLisenseeTable As DataTable
    Public eDrawingPWTable As DataTable
    Public eDrawingDirectoryTable As DataTable
    Public eDrawingLogInDetailsTable As DataTable
    Public eDrawingMainSettingTable As DataTable
    '   Report Stream
    Public eDrawingReportStream As Stream

    '   StreamWriter/Reader
    Public eDrawingStreamWriter As StreamWriter
    Public eDrawingStreamReader As StreamReader

    '   LocalViewDataTable  
    Public eDrawingDataTableView As New DataView

    '   eDrawing MDB DataTable
    Public eDrawingPanelCubicleTable As New DataTable
    Public eDrawingPanelCubicleTableLoaded As Boolean = False

    '   eDrawing Project Info
    Public eDrawingProjectName As String = "New Project"
    '   Report CommandWrite To Excel
    Public eDrawingReportData As New OleDbCommand


    '   eDrawing Multiple Form Toggle
    Public eDrawingDWGEDIT As Boolean
    '   Error Message Header
    Public eDrawingErrorMsgHeader(20) As String

    '   Project changes
    Public eDrawingProjectModified As Boolean = False

    '   Thread
    Public eDThreadPanelCubicleLoad As Thread
    Public eDThreadProjectPanelGALoad As Thread

    '   Log In
    Public eDrawingLogInTime As String

    ''' <summary>
    ''' Fills the heading table first and then sets the version and program directory.
    ''' eDrawingEncryptFile, eDrawingDecryptFile and eDrawingFileExtensionRegister build paths from
    ''' eDrawingDefaultProgramDir, so they depend on this call having run.
    ''' </summary>
    Public Sub eDrawingGlobalsInitialisation()

        '   Initialisation of Error Message Header
        eDrawingErrorMsgHeaderInitialisation()

        '   eDrawing Version 
        eDrawingVersionNo = Application.ProductVersion      '"1.0.0.X"

        'eDrawing Installation Directory
        eDrawingDefaultProgramDir = My.Application.Info.DirectoryPath

    End Sub

    ''' <summary>
    ''' Only indexes 0 to 15 are filled. The array's upper bound is 20, so slots 16 to 20 stay
    ''' Nothing and show no heading if used.
    ''' </summary>
    Public Sub eDrawingErrorMsgHeaderInitialisation()
        eDrawingErrorMsgHeader(0) = "Fatal Error"
        eDrawingErrorMsgHeader(1) = "Program Error"
        eDrawingErrorMsgHeader(2) = "Library Error"
        eDrawingErrorMsgHeader(3) = "User Input Error"
        eDrawingErrorMsgHeader(4) = "Input(s) Change"
        eDrawingErrorMsgHeader(5) = "Data Update"
        eDrawingErrorMsgHeader(6) = "Report Generated"
        eDrawingErrorMsgHeader(7) = "Data Saved"
        eDrawingErrorMsgHeader(8) = "Delete Confirmation"
        eDrawingErrorMsgHeader(9) = "Confirm Action"
        eDrawingErrorMsgHeader(10) = "eDrawing - ToolTip"
        eDrawingErrorMsgHeader(11) = "Information"
        eDrawingErrorMsgHeader(12) = "Network Error"
        eDrawingErrorMsgHeader(13) = "Calculation Error"
        eDrawingErrorMsgHeader(14) = "Software Security Error"
        eDrawingErrorMsgHeader(15) = "UnKnown Error"
    End Sub

    ''' <summary>
    ''' Builds and shows a modal task dialog and returns the button result. Each button argument
    ''' turns its button on only when it exactly matches the word checked below, so callers pass
    ''' strings such as "NoYes" or "NoCancel" to leave a button off. For example, "Ok" with every
    ''' other button argument prefixed "No" gives a dialog with only OK.
    ''' </summary>
    Public Function eDrawingMsgBox(eDMSGHeader As String, eDMSG As String, eDIcon As MessageBoxIcon, eDOkB As String, eDYesB As String, eDNoB As String, eDCancelB As String, eDCloseB As String,
                                  eDRetryB As String, eDRadioB As String, eDCommandButton As String, eDChBoxText As String, eDChBoxState As Boolean, eDFooterText As String,
                                  eDFooterTextHL As String, eDFooterIcon As MessageBoxIcon) As DialogResult
        Dim eDTaskDialog As New KryptonTaskDialog()
        Dim eDButtons As TaskDialogButtons

        ' Reading My.Forms.eDrawing uses the main form's default instance, and VB creates that
        ' instance if it does not exist yet.
        My.Forms.eDrawing.Focus()
        eDTaskDialog.AllowDialogClose = True

        '   Setting All Common Task  Buttons
        eDButtons = 0
        ' The flags start at zero and each match ORs in one more button, so "Ok" and "Close"
        ' together give OK plus Close, and no match leaves no common buttons.
        If eDOkB = "Ok" Then eDButtons = eDButtons Or TaskDialogButtons.OK
        If eDYesB = "Yes" Then eDButtons = eDButtons Or TaskDialogButtons.Yes
        If eDNoB = "No" Then eDButtons = eDButtons Or TaskDialogButtons.No
        If eDCancelB = "Cancel" Then eDButtons = eDButtons Or TaskDialogButtons.Cancel
        If eDCloseB = "Close" Then eDButtons = eDButtons Or TaskDialogButtons.Close
        If eDRetryB = "Retry" Then eDButtons = eDButtons Or TaskDialogButtons.Retry

        '   Setting Radio Buttons In RadioButton Collection
        eDTaskDialog.RadioButtons.Clear()
        If eDRadioB = "RadioButton" Then

        End If

        '   Setting Command Buttons In ComAdnButton Collection
        eDTaskDialog.CommandButtons.Clear()
        If eDCommandButton = "CommandButton" Then

        End If

        '   Page Error Message
        If (eDChBoxState = False) Then
            ' When the box is passed unchecked, its text is blanked, so the check box text callers
            ' pass alongside False is never shown.
            eDChBoxText = ""
        End If

        '   TaskDialog Properties
        '   Window Properties
        eDTaskDialog.WindowTitle = "eDrawing"
        eDTaskDialog.MainInstruction = eDMSGHeader
        '   Contect Properties
        eDTaskDialog.Content = eDMSG
        eDTaskDialog.Icon = eDIcon
        '   Button Properties
        eDTaskDialog.CommonButtons = eDButtons
        '   CheckBox Properties  
        eDTaskDialog.CheckboxText = eDChBoxText
        eDTaskDialog.CheckboxState = (eDChBoxState)
        '   Footer Properties
        eDTaskDialog.FooterText = eDFooterText
        eDTaskDialog.FooterHyperlink = eDFooterTextHL
        eDTaskDialog.FooterIcon = eDFooterIcon

        ' ShowDialog blocks until the dialog closes and reports which button closed it.
        Return eDTaskDialog.ShowDialog()

    End Function
    ''' <summary>
    ''' Shows an open or save dialog and returns the chosen path, or "" on cancel. All three modes
    ''' store their result in eDOpenDlg.Tag, which is cleared first, so an unrecognised mode also
    ''' returns "". A borderless zero-size form is shown at the centre of the main window while the
    ''' dialog is up and closed afterwards. The dialog itself is owned by the main form.
    ''' </summary>
    Public Function eDrawingOpenSaveDLG(eDFileExtensionT As String, eDOpenTypeT As String) As String
        '   Create Temporary Opacity form
        My.Forms.eDrawing.eDOpenDlg.Tag = ""
        Dim Msgform As New Form
        Msgform.StartPosition = FormStartPosition.Manual
        ' CInt rounds halves to even, so a main form at Left 100 and Width 801 gives 100 +
        ' CInt(400.5) = 500.
        Msgform.Left = My.Forms.eDrawing.Left + CInt(My.Forms.eDrawing.Width / 2)
        Msgform.Top = My.Forms.eDrawing.Top + CInt(My.Forms.eDrawing.Height / 2)
        Msgform.Width = 0
        Msgform.Height = 0
        Msgform.FormBorderStyle = FormBorderStyle.None
        Msgform.Visible = False
        Msgform.Show()
        ' The mode is matched exactly and case-sensitively against "Open", "New" and "Save".
        Select Case eDOpenTypeT
            Case "Open"
                '   Open Project File
                With My.Forms.eDrawing.eDOpenDlg
                    .Title = "eDrawing - Open File"
                    .ShowHelp = False
                    .CheckFileExists = True
                    .RestoreDirectory = True
                    .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                    ' A dialog filter takes the form description|pattern, so eDFileExtensionT must
                    ' be a wildcard pattern such as "*.ext" rather than a bare extension.
                    .Filter = "eDrawing Project Files|" & eDFileExtensionT
                    If .ShowDialog(My.Forms.eDrawing) = DialogResult.OK Then
                        My.Forms.eDrawing.eDOpenDlg.Tag = My.Forms.eDrawing.eDOpenDlg.FileName
                    Else
                        My.Forms.eDrawing.eDOpenDlg.Tag = ""
                    End If
                End With

            Case "New"
                '   New Project File
                With My.Forms.eDrawing.eDSaveDlg
                    .Title = "eDrawing - New File"
                    .ShowHelp = False
                    .Filter = "eDrawing Project Files|" & eDFileExtensionT

                    If .ShowDialog(My.Forms.eDrawing) = DialogResult.OK Then
                        ' The save dialog's result is written to the open dialog's Tag so the
                        ' return statement reads a single place for every mode.
                        My.Forms.eDrawing.eDOpenDlg.Tag = My.Forms.eDrawing.eDSaveDlg.FileName
                    Else
                        My.Forms.eDrawing.eDOpenDlg.Tag = ""
                    End If
                End With

            Case "Save"
                '   Save Project File
                With My.Forms.eDrawing.eDSaveDlg
                    .Title = "eDrawing - Save File"
                    .ShowHelp = False
                    .Filter = "eDrawing PanelGA Drawing Files|" & eDFileExtensionT

                    If .ShowDialog(My.Forms.eDrawing) = DialogResult.OK Then
                        My.Forms.eDrawing.eDOpenDlg.Tag = My.Forms.eDrawing.eDSaveDlg.FileName
                    Else
                        My.Forms.eDrawing.eDOpenDlg.Tag = ""
                    End If
                End With

        End Select

        Msgform.Close()
        Return CStr(My.Forms.eDrawing.eDOpenDlg.Tag)

    End Function
    ''' <summary>
    ''' Reads every row and column of one table into a new DataSet and returns that table. Because
    ''' the DataSet starts empty, Tables(0) is always the table just filled. Brackets let table
    ''' names contain spaces. Fill opens and closes a closed connection by itself, and any exception
    ''' it raises reaches the caller.
    ''' </summary>
    Public Function eDrawingDataTableRead(eDTableName As String, eDConnection As OleDbConnection) As DataTable
        Dim eDDBDataAdapter As New OleDbDataAdapter
        Dim eDDBDataSet As New DataSet

        eDDBDataSet.Reset()
        eDDBDataAdapter = New OleDbDataAdapter("SELECT * FROM [" & eDTableName & "]", eDConnection)
        If eDDBDataAdapter IsNot Nothing Then
            eDDBDataAdapter.Fill(eDDBDataSet, eDTableName)
        Else
            Return Nothing
        End If

        Return eDDBDataSet.Tables(0)

    End Function
    ''' <summary>
    ''' Writes the table's pending row changes back to the database table of the same name. The
    ''' command builder derives UPDATE and DELETE from SELECT *, which requires the database table
    ''' to have a primary key. Bracket quoting lets column names contain spaces. The method does
    ''' nothing when IsInitialized is False.
    ''' </summary>
    Public Sub eDrawingDataTableStore(eDDataTable As DataTable, eDConnection As OleDbConnection)
        '   Update DataTable of Database
        If Not eDDataTable.IsInitialized Then Exit Sub
        eDrawingDataAdapter = New OleDbDataAdapter("Select * From [" & eDDataTable.TableName & "]", eDConnection)
        eDrawingCommandbuilder = New OleDbCommandBuilder(eDrawingDataAdapter)
        eDrawingCommandbuilder.QuotePrefix = "["
        eDrawingCommandbuilder.QuoteSuffix = "]"
        ' Update applies each row's Added, Modified or Deleted state as an INSERT, UPDATE or
        ' DELETE and then accepts the changes.
        eDrawingDataAdapter.Update(eDDataTable)
    End Sub
    ''' <summary>
    ''' Saves every table only when the caller's modified flag is True and the DataSet has changes;
    ''' otherwise it reports that nothing changed. Or evaluates both sides, so a Nothing DataSet
    ''' throws even when the flag is False.
    ''' </summary>
    Public Sub eDrawingDataSetStore(eDDataset As DataSet, eDDBConnection As OleDbConnection, eDProjectModified As Boolean)
        If Not eDProjectModified Or Not eDDataset.HasChanges Then
            eDrawingMsgBox(eDrawingErrorMsgHeader(7), "No Change Is Found In Project !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel",
                           "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Close Without Saving Will Loss Entered Data", "www.support.example",
                           MessageBoxIcon.Information)
            Exit Sub
        End If
        For eDTableNo = 0 To eDDataset.Tables.Count - 1
            eDrawingDataTableStore(eDDataset.Tables(eDTableNo), eDDBConnection)
            ' Refilling through the adapter just created for this table pulls back values set by
            ' the database, such as the COUNTER column. Fill merges rows by primary key when the
            ' DataTable has one; without a key, rows would be appended again.
            eDrawingDataAdapter.Fill(eDDataset.Tables(eDTableNo))
        Next
        eDrawingMsgBox(eDrawingErrorMsgHeader(7), "Project Is Saved", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel",
              "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Success", "www.support.example",
               MessageBoxIcon.Information)
        ' The global flag is cleared only after every table has been stored. An exception in the
        ' loop reaches the caller and leaves the flag set.
        eDrawingProjectModified = False
    End Sub

    ''' <summary>
    ''' Loads every user table of the connected database into a fresh DataSet and returns it through
    ''' the ByRef parameter. Any exception, whatever its cause, shows the same "already opened"
    ''' message and sets the DataSet to Nothing, so callers must check for Nothing.
    ''' </summary>
    Public Sub eDrawingDataSetRead(ByVal eDProjectConnection As OleDb.OleDbConnection, ByVal eDFileName As String, ByRef eDDataSet As DataSet, ByVal eDProcessBar As Boolean)
        Dim eDSchemaTable As DataTable = Nothing
        Dim eDDataAdapter As New OleDbDataAdapter
        ' Four restriction slots, indexes 0 to 3: catalog, schema, table name and table type. Only
        ' the type is set.
        Dim eDRestrict(3) As String
        Dim eDTableNo As Integer
        Try
            eDDataSet = New DataSet
            ' The table-type restriction "Table" limits the schema to user tables, leaving out
            ' system tables and views.
            eDRestrict(3) = "Table"
            ' GetSchema needs an open connection. It is closed again at once because each later
            ' Fill opens and closes it itself.
            eDProjectConnection.Open()
            eDSchemaTable = eDProjectConnection.GetSchema("Tables", eDRestrict)
            eDProjectConnection.Close()
            For eDTableNo = 0 To eDSchemaTable.Rows.Count - 1
                ' Column 2 of a Tables schema row holds TABLE_NAME.
                eDDataAdapter = New OleDbDataAdapter("SELECT * FROM [" & eDSchemaTable.Rows(eDTableNo)(2).ToString & "]", eDProjectConnection)
                If eDDataAdapter IsNot Nothing Then
                    eDDataAdapter.Fill(eDDataSet, eDSchemaTable.Rows(eDTableNo)(2).ToString)
                End If
            Next

        Catch ex As Exception
            eDrawingMsgBox(eDrawingErrorMsgHeader(0), "Project File Is Already Opened By Another User", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel",
                           "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Project Open Error : Contact Software Administrator", "www.support.example",
                           MessageBoxIcon.Information)
            eDDataSet = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Adds the distinct non-empty values of one column to a combo box, appending to any items
    ''' already there. Returns False and shows a library error when no value remains.
    ''' </summary>
    Public Function eDrawingGetDistinctTableColumnData(eDCombo As Controls.ComboBoxEx, eDDataTable As DataTable, eDColumnName As String) As Boolean
        ' Get Distinct Values
        Dim eDDistinctDataTable As DataTable = eDDataTable.DefaultView.ToTable(True, eDColumnName)
        ' Drops distinct rows whose only value is Nothing, DBNull or an empty string; Delete marks
        ' them, and AcceptChanges on the next line removes them.
        eDDistinctDataTable.AsEnumerable.Where(Function(eDRows) eDRows.ItemArray.All(Function(eDColumn) eDColumn Is Nothing Or eDColumn Is DBNull.Value Or eDColumn.Equals(""))).ToList.ForEach(Sub(eDRow) eDRow.Delete())
        eDDistinctDataTable.AcceptChanges()
        If eDDistinctDataTable.Rows.Count > 0 Then
            If eDDistinctDataTable.Columns(0).DataType.ToString = "System.Double" Then
                ' The zero-padded format is set while Sorted is on so the item text sorts in
                ' numeric order: 5.5 and 12 become 0005.5 and 0012.0 instead of 5.5 and 12, where
                ' 12 would sort first as text. Turning Sorted off then keeps that order while the
                ' shorter format is displayed.
                eDCombo.FormatString = "0000.0"
                eDCombo.Sorted = True
                eDCombo.Items.AddRange(eDDistinctDataTable.Rows.OfType(Of DataRow).Select(Function(eDx) eDx(0)).ToArray())
                eDCombo.Sorted = False
                eDCombo.FormatString = "###0.#"
            Else
                eDCombo.Items.AddRange(eDDistinctDataTable.Rows.OfType(Of DataRow).Select(Function(eDx) eDx(0)).ToArray())
            End If
        Else
            eDrawingMsgBox(eDrawingErrorMsgHeader(2), "No Data Found (In Column: " & eDColumnName & ") Of Library:" & eDDataTable.TableName & "", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel",
                      "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check / Update Library", Nothing,
                      MessageBoxIcon.Information)
            eDDistinctDataTable.Dispose()
            Return False
        End If
        eDDistinctDataTable.Dispose()
        Return True

    End Function

    ''' <summary>
    ''' Runs one DDL command against the database and returns True on success. The connection must
    ''' be closed on entry, because it is opened here and Open on an open connection throws, which
    ''' lands in the catch and returns False. An unrecognised command opens and closes the
    ''' connection and still returns True. eDColumn is only read by the three column commands.
    ''' </summary>
    Public Function eDrawingAlterTable(eDCommand As String, eDTable As DataTable, eDColumn As DataColumn, eDConnection As OleDbConnection) As Boolean
        Dim eDCounter As Integer = 1
        '   Table Option : Add Table / Delete Table / Add Column / Delete Column / Alter Column
        Try
            eDConnection.Open()
            Select Case eDCommand
                Case "CREATE TABLE"

                    '   Step 0: Add First Four : [PID], [ID], [Voucher No] and [Voucher Date]
                    eDrawingDBCommand = New OleDbCommand("CREATE TABLE [" + eDTable.TableName + "] ([PID] COUNTER,[ID] Long,[VNo] string,[VDate] Datetime)", eDConnection)
                    eDrawingDBCommand.ExecuteNonQuery()
                    '   Step 1: Add Other Columns
                    For eDCounter = 4 To eDTable.Columns.Count - 1
                        ' Boolean columns become YESNO. Any other column passes its .NET type name
                        ' as is, for example "Double" or "String".
                        If eDTable.Columns(eDCounter).DataType.Name = "Boolean" Then
                            eDrawingDBCommand = New OleDbCommand("ALTER TABLE [" & eDTable.TableName & "] ADD COLUMN [" & eDTable.Columns(eDCounter).ColumnName & "] YESNO", eDConnection)
                        Else
                            eDrawingDBCommand = New OleDbCommand("ALTER TABLE [" & eDTable.TableName & "] ADD COLUMN [" & eDTable.Columns(eDCounter).ColumnName & "] " & eDTable.Columns(eDCounter).DataType.Name & "", eDConnection)
                        End If
                        eDrawingDBCommand.ExecuteNonQuery()
                    Next
                Case "DELETE TABLE"
                    eDrawingDBCommand = New OleDbCommand("DROP TABLE [" + eDTable.TableName + "]", eDConnection)
                    eDrawingDBCommand.ExecuteNonQuery()
                Case "ADD COLUMN"
                    eDrawingDBCommand = New OleDbCommand("ALTER TABLE [" & eDTable.TableName & "] ADD COLUMN [" & eDColumn.ColumnName & "] " & eDColumn.DataType.Name & "", eDConnection)
                    eDrawingDBCommand.ExecuteNonQuery()
                Case "DELETE COLUMN"
                    eDrawingDBCommand = New OleDbCommand("ALTER TABLE [" & eDTable.TableName & "] DROP COLUMN [" & eDColumn.ColumnName & "] ", eDConnection)
                    eDrawingDBCommand.ExecuteNonQuery()
                Case "ALTER COLUMN"
                    eDrawingDBCommand = New OleDbCommand("ALTER TABLE [" & eDTable.TableName & "] ALTER COLUMN [" & eDColumn.ColumnName & "] " & eDColumn.DataType.Name & "", eDConnection)
                    eDrawingDBCommand.ExecuteNonQuery()
            End Select
            eDConnection.Close()
            Return True
        Catch EX As Exception
            eDConnection.Close()
            eDrawingMsgBox(eDrawingErrorMsgHeader(1), "Error Updating Project Data", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry",
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, EX.Message, "www.support.example", MessageBoxIcon.Information)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Copies an embedded resource byte for byte to a new file and returns True on success. The
    ''' resource name must be the full manifest name, and WriteAllBytes replaces an existing file of
    ''' the same name.
    ''' </summary>
    Public Function eDrawingCreateReportFile(eDReportXLS As String, eDNewReportName As String) As Boolean
        '   Create a New Report Excel File With Name "eDNewReportName" (Whole Path) FROM Embedded Resource "eDReportXLS"
        Dim eDReportBuffer() As Byte
        Try
            eDrawingReportStream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(eDReportXLS)
            If eDrawingReportStream Is Nothing Then
                eDrawingMsgBox(eDrawingErrorMsgHeader(1), "Report Can Not Be Generated", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry",
                                  "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Location/Folder Permissions", "www.support.example", MessageBoxIcon.Information)
                Return False
            End If
            Using eDFileStream As Stream = eDrawingReportStream
                ' The upper bound is Length - 1, so the buffer holds exactly Length bytes.
                ReDim eDReportBuffer(eDrawingReportStream.Length - 1)
                eDrawingReportStream.Read(eDReportBuffer, 0, eDReportBuffer.Length)
                File.WriteAllBytes(eDNewReportName, eDReportBuffer)
            End Using
            Return True
        Catch ex As Exception
            eDrawingMsgBox(eDrawingErrorMsgHeader(1), "Report Generation Error", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry",
                          "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Location/Folder Permissions", "www.support.example", MessageBoxIcon.Information)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Writes one value as text into a single worksheet cell through the OleDb Excel provider. For
    ''' example, sheet "Report" and cell "B3" give UPDATE [Report$B3:B3] SET F1=?. F1 is the
    ''' provider's name for the first column when the connection has no header row. Concatenating
    ''' with "" turns Nothing into an empty string.
    ''' </summary>
    Public Sub eDrawingReportExcelCellWrite(eDSheetName As Object, eDCellRef As Object, eDValue As Object)
        eDrawingDBCommand = New OleDbCommand(CStr("UPDATE [" & eDSheetName & "$" & eDCellRef & ":" & eDCellRef & "] SET F1=?"), eDrawingReportXLSConnection)
        eDrawingDBCommand.Parameters.AddWithValue("F1", CStr("" & eDValue))
        eDrawingDBCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The phase is compared as text, so only "3" uses √3 and any other value is treated as single
    ''' phase. Example: 3-phase, 415 V, 10 A, power factor 0.8 gives 1.732 × 415 × 10 × 0.8 ≈ 5750.
    ''' </summary>
    Public Function eDrawingACPower(eDPhaseT As String, eDVoltageT As Double, eDCurrentT As Double, eDPowerFactorT As Double) As Double

        If eDPhaseT = "3" Then
            Return Sqrt(3) * eDVoltageT * eDCurrentT * eDPowerFactorT
        Else
            Return eDVoltageT * eDCurrentT * eDPowerFactorT
        End If

    End Function
    ''' <summary>
    ''' Inverse of eDrawingACPower with the phase passed as a number. Zero current or power factor
    ''' divides by zero, which gives Infinity or NaN for Doubles rather than an exception.
    ''' </summary>
    Public Function eDrawingACVoltage(eDPhase As Double, eDPowerT As Double, eDCurrentT As Double, eDPowerFactorT As Double) As Double

        If eDPhase = 3 Then
            Return eDPowerT / (Sqrt(3) * eDCurrentT * eDPowerFactorT)
        Else
            Return eDPowerT / (eDCurrentT * eDPowerFactorT)
        End If

    End Function
    Public Function eDrawingACPowerFactor(eDPhase As Double, eDVoltageT As Double, eDCurrentT As Double, eDPowerT As Double) As Double

        If eDPhase = 3 Then
            Return eDPowerT / (Sqrt(3) * eDVoltageT * eDCurrentT)
        Else
            Return eDPowerT / (eDVoltageT * eDCurrentT)
        End If

    End Function
    ''' <summary>
    ''' Sqrt(phase) gives √3 for three phase and 1 for single phase. KVA and KVAR leave out the
    ''' power factor, HP converts at 0.746 kW each, and "AMP" or any other unit returns the input
    ''' unchanged. Units are matched case-sensitively. Example: 10 KW, phase 3, 415 V, pf 0.8 gives
    ''' 10000 / 575.04 ≈ 17.39 A.
    ''' </summary>
    Public Function eDrawingACCurrent(eDUnitT As String, eDPowerT As Double, eDPhaseT As Double, eDVoltageT As Double, eDPFT As Double) As Double
        Select Case eDUnitT

            Case "KW"
                Return eDPowerT * 1000 / (Sqrt(eDPhaseT) * eDVoltageT * eDPFT)
            Case "KVA"

                Return eDPowerT * 1000 / (Sqrt(eDPhaseT) * eDVoltageT)
            Case "KVAR"
                Return eDPowerT * 1000 / (Sqrt(eDPhaseT) * eDVoltageT)
            Case "HP"

                Return eDPowerT * 0.746 * 1000 / (Sqrt(eDPhaseT) * eDVoltageT * eDPFT)
            Case "AMP"
                Return eDPowerT
            Case Else
                Return eDPowerT
        End Select

    End Function

    ''' <summary>
    ''' The drop is V + I·R·cosφ + I·X·sinφ − √(V² − (I·X·cosφ − I·R·sinφ)²). Three phase scales it
    ''' by √3 and any other phase value doubles it. Example: 230 V, 10 A, R 0.5, X 0, cosφ 1 gives
    ''' 235 − 230 = 5, and 10 for single phase. A cosφ above 1 or a negative DiffSquare gives NaN.
    ''' </summary>
    Public Function eDrawingACVoltageDrop(eDOperatingVoltage As Double, eDCurrent As Double, eDResistance As Double, eDCOSPHI As Double, eDReactance As Double, eDPhase As Double) As Double
        ' ADD IN QUADRATURE RESISTANCE AND REACTANCE DROP
        Dim V1, V2, V3, VP, VQ, Voltage_drop As Double
        Dim SINPHI, DiffSquare As Double

        SINPHI = Sqrt(1 - eDCOSPHI * eDCOSPHI)

        V1 = eDCurrent * eDResistance * eDCOSPHI
        V2 = eDCurrent * eDReactance * SINPHI
        V3 = eDCurrent * eDReactance * eDCOSPHI
        VP = eDCurrent * eDResistance * SINPHI

        DiffSquare = eDOperatingVoltage ^ 2 - (V3 - VP) ^ 2
        VQ = eDOperatingVoltage + V1 + V2
        Voltage_drop = VQ - Sqrt(DiffSquare)

        If eDPhase = 3 Then
            Return Voltage_drop * Sqrt(eDPhase)
        Else
            Return Voltage_drop * 2
        End If

    End Function
    ''' <summary>
    ''' Linear temperature correction. Example: R0 1 Ω, α 0.00393, from 20 to 70 gives 1 × (1 +
    ''' 0.00393 × 50) = 1.1965.
    ''' </summary>
    Public Function eDrawingResistanceTemperature(eDBaseTemperature As Double, eDFinalTemperature As Double, eDBaseResistance As Double, eDMaterial As Double, eDTempCoeff As Double) As Double
        '   Formula R = Ro(1+a(T-To))
        Return eDBaseResistance * (1 + eDTempCoeff * (eDFinalTemperature - eDBaseTemperature))
    End Function
    Public Function eDrawingDCPower(eDVoltageT As Double, eDCurrentT As Double) As Double

        Return eDVoltageT * eDCurrentT

    End Function
    Public Function eDrawingDCVoltage(eDPowerT As Double, eDCurrentT As Double) As Double

        ' Zero current gives Infinity or NaN, not an exception.
        Return eDPowerT / eDCurrentT

    End Function
    ''' <summary>
    ''' Unlike the AC version this accepts "WATT" and has no KVA or KVAR cases. Example: 2 KW at 24
    ''' V gives 2000 / 24 ≈ 83.33 A.
    ''' </summary>
    Public Function eDrawingDCCurrent(eDPowerT As Double, eDVoltageT As Double, eDUnitT As String) As Double
        Select Case eDUnitT
            Case "KW"
                Return eDPowerT * 1000 / eDVoltageT
            Case "WATT"
                Return eDPowerT / eDVoltageT
            Case "HP"
                Return eDPowerT * 0.746 * 1000 / eDVoltageT
            Case "AMP"
                Return eDPowerT
            Case Else
                Return eDPowerT
        End Select

    End Function
    ''' <summary>
    ''' The length is scaled by 100 and the thickness divided by 10 before the log ratio, and the
    ''' result is divided evenly by the strip count. Example: soil 100, length 10, thickness 5, qty
    ''' 1 gives (10000 / 6283.19) × ln(8000) ≈ 1.5915 × 8.987 ≈ 14.30.
    ''' </summary>
    Public Function eDrawingEarthingSTRIPResistance(eDSoilResi As Double, eDStripL As Double, eDStripT As Double, eDStripQty As Double) As Double
        Return ((eDSoilResi * 100 / (2 * PI * eDStripL * 100)) * Log(4 * eDStripL * 100 / (eDStripT / 10)) / eDStripQty)
    End Function

    ''' <summary>
    ''' Strip perimeter 2 × (thickness + width) times length, scaled by 0.001 and multiplied by the
    ''' strip count.
    ''' </summary>
    Public Function eDrawingEarthingSTRIPHeatDissArea(eDStripL As Double, eDStripW As Double, eDStripT As Double, eDStripQty As Double) As Double
        Return 2 * (eDStripT + eDStripW) * eDStripL * 0.001 * eDStripQty
    End Function

    ''' <summary>
    ''' Same form as the strip formula, with twice the diameter divided by 10 in the log denominator
    ''' in place of the scaled thickness.
    ''' </summary>
    Public Function eDrawingEarthingRODCABLEWIREResistance(eDSoilResi As Double, eDCONDLength As Double, eDCONDDia As Double, eDCONDQty As Double) As Double
        Return ((eDSoilResi * 100 / (2 * PI * eDCONDLength * 100)) * Log(4 * eDCONDLength * 100 / (2 * (eDCONDDia / 10))) / eDCONDQty)
    End Function
    ''' <summary>
    ''' Circumference π × d, with d scaled by 1/1000, times length and count.
    ''' </summary>
    Public Function eDrawingEarthingRODCABLEWIREHeatDissArea(eDCONDDia As Double, eDCONDLength As Double, eDCONDQty As Double) As Double
        Return (PI * eDCONDDia / 1000 * eDCONDLength * eDCONDQty)
    End Function

    ''' <summary>
    ''' Both faces of the plate give an area of 2 × L × W × 1e-6. Example: soil 100 with a 600 × 600
    ''' plate gives area 0.72, so 25 × √(π / 0.72) ≈ 25 × 2.089 ≈ 52.2.
    ''' </summary>
    Public Function eDrawingEarthingPlateResistance(eDSoilResi As Double, eDPlateL As Double, eDPlateW As Double, eDPlateQty As Double) As Double
        Return ((eDSoilResi / 4) * Sqrt(PI / (eDPlateL * eDPlateW * 0.000001 * 2)) / eDPlateQty)
    End Function
    Public Function eDrawingEarthingPlateHeatDissArea(eDPlateL As Double, eDPlateW As Double, eDPlateQty As Double) As Double
        Return (2 * eDPlateL * eDPlateW * 0.000001 * eDPlateQty)
    End Function
    ''' <summary>
    ''' Here the length is divided by 10, unlike the strip and rod formulas. Length and diameter
    ''' must be in the same unit because they appear as the ratio 2L/d.
    ''' </summary>
    Public Function eDrawingEarthingPIPERODResistance(eDSoilResi As Double, eDCONDLength As Double, eDCONDDia As Double, eDCONDQty As Double) As Double
        Return ((eDSoilResi * 100 / (2 * PI * (eDCONDLength / 10))) * Log(2 * eDCONDLength / eDCONDDia) / eDCONDQty)
    End Function
    Public Function eDrawingEarthingPIPERODHeatDissArea(eDCONDDia As Double, eDCONDLength As Double, eDPercPerforation As Double, eDCONDQty As Double) As Double
        ' The perforation percentage removes that share of the surface; 20 gives a factor of 0.8.
        Return (PI * eDCONDDia * eDCONDLength * (1 - eDPercPerforation / 100) * 0.000001 * eDCONDQty)
    End Function
    ''' <summary>
    ''' Depth-first and pre-order: each control is followed at once by all of its descendants. A
    ''' control with no children yields an empty list, which ends the recursion.
    ''' </summary>
    Public Function eDrawingPopulateChildControlList(eDFormControl As Windows.Forms.Control) As List(Of Windows.Forms.Control)
        Dim eDAllControlList As New List(Of Windows.Forms.Control)
        Dim eDControl As Windows.Forms.Control
        For Each eDControl In eDFormControl.Controls
            eDAllControlList.Add(eDControl)
            eDAllControlList.AddRange(eDrawingPopulateChildControlList(eDControl))
        Next
        Return eDAllControlList
    End Function

    ''' <summary>
    ''' Binds the table to the grid and hides its bookkeeping columns. The table must contain the
    ''' five column names hidden below. Calling this more than once on the same grid attaches both
    ''' handlers again.
    ''' </summary>
    Public Sub eDrawingDataGridViewSetup(eDDGV As eDGridViewFilterControl.eDDataGridViewFilterControl, eDDGVDataTable As DataTable)
        Dim eDDGVDBBindingSource As New BindingSource(eDDGVDataTable, Nothing)
        eDDGV.AutoGenerateColumns = True
        eDDGV.DataSource = eDDGVDBBindingSource
        eDDGV.Columns("PID").Visible = False
        eDDGV.Columns("ID").Visible = False
        eDDGV.Columns("VNO").Visible = False
        eDDGV.Columns("VDATE").Visible = False
        eDDGV.Columns("Database Owner").Visible = False

        '   Row Filter Added
        AddHandler eDDGV.FilterStringChanged, AddressOf eDrawingDGVRowFilterString
        '   Row Header Cell
        AddHandler eDDGV.RowPostPaint, AddressOf eDrawingDGVRowHeaderNo
    End Sub

    ''' <summary>
    ''' sender is used late-bound: its FilterString goes straight into the BindingSource filter that
    ''' eDrawingDataGridViewSetup set as DataSource, so the grid's DataSource must be a
    ''' BindingSource.
    ''' </summary>
    Public Sub eDrawingDGVRowFilterString(sender As Object, e As System.EventArgs)
        Dim eDDataSource = DirectCast(sender.DataSource, BindingSource)
        eDDataSource.Filter = sender.FilterString
    End Sub

    Public Sub eDrawingDGVRowHeaderNo(sender As Object, e As DataGridViewRowPostPaintEventArgs)
        Dim eDGridView = CType(sender, DataGridView)
        ' Row numbers are 1-based, so row index 0 is drawn as "1", centred in the row header on
        ' every repaint.
        Dim eDStrRowNumber As String = (e.RowIndex + 1).ToString
        Dim eDFont = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim eDStringFMT = New StringFormat
        Dim eDRowHeaderRectangle = New Rectangle(e.RowBounds.Left, e.RowBounds.Top, eDGridView.RowHeadersWidth, e.RowBounds.Height)

        eDStringFMT.Alignment = StringAlignment.Center
        eDStringFMT.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(eDStrRowNumber, eDFont, SystemBrushes.ControlText, eDRowHeaderRectangle, eDStringFMT)
        ' The font and format are created for each painted row and disposed here so GDI handles do
        ' not pile up.
        eDFont.Dispose()
        eDStringFMT.Dispose()
    End Sub

    ''' <summary>
    ''' A temp name with no backslash is placed in the program directory. The file is encrypted into
    ''' the temp file, the original is deleted, the temp copy takes the original name, and the temp
    ''' file is removed.
    ''' </summary>
    Public Sub eDrawingEncryptFile(eDFileName As String, ByVal eDTempFileName As String)
        If Not eDTempFileName.Contains("\") Then eDTempFileName = eDrawingDefaultProgramDir & "\" & eDTempFileName
        Try
            eDEnCryptDecrypt = New eDCrypt.eDCrypt
            eDEnCryptDecrypt.eDEncryptFile(eDFileName, eDTempFileName, "<FILE-ENCRYPTION-KEY>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch eException As Exception
            ' After this message, End stops the whole process at once, so callers never receive a
            ' failure return.
            eDrawingMsgBox(eDrawingErrorMsgHeader(0), eException.Message & " >> " & eDFileName, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Encryption Error : Contact Software Administrator", "www.support.example", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors eDrawingEncryptFile: it decrypts into the temp file and then swaps it in under the
    ''' original name.
    ''' </summary>
    Public Sub eDrawingDecryptFile(ByVal eDFileName As String, ByVal eDTempFileName As String)
        If Not eDTempFileName.Contains("\") Then eDTempFileName = eDrawingDefaultProgramDir & "\" & eDTempFileName
        Try
            eDEnCryptDecrypt = New eDCrypt.eDCrypt
            eDEnCryptDecrypt.eDDecryptFile(eDFileName, eDTempFileName, "<FILE-ENCRYPTION-KEY>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch eException As Exception
            ' End terminates the application right after the message.
            eDrawingMsgBox(eDrawingErrorMsgHeader(0), eException.Message & " >> " & eDFileName, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Decryption Error : Contact Software Administrator", "www.support.example", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    ''' <summary>
    ''' A new cipher object is assigned on each encrypt or decrypt call.
    ''' </summary>
    Private eDEnCryptDecrypt As eDCrypt.eDCrypt

    ''' <summary>
    ''' Pass the extension without its dot. The match is exact and case-sensitive. Returns the key's
    ''' default value, or "" when the key is missing or its default value is empty or absent.
    ''' </summary>
    Public Function eDrawingFileExtensionRegistryCheck(eDfileExtension As String) As String
        Dim eDFileTypeT As String = ""

        Dim eDSubKeyName As String
        Dim eDSubKeyNames As String()

        ' Every subkey name under HKEY_CLASSES_ROOT is read and scanned in order until the
        ' extension key is found.
        eDSubKeyNames = Registry.ClassesRoot.GetSubKeyNames

        For Each eDSubKeyName In eDSubKeyNames

            If String.IsNullOrEmpty(eDSubKeyName) Then Continue For
            If eDSubKeyName.CompareTo("." & eDfileExtension) = 0 Then
                ' GetValue("", "") returns the key's default value, or "" when no default value
                ' exists.
                If Not (Registry.ClassesRoot.OpenSubKey(eDSubKeyName).GetValue("", "").ToString.Length = 0) Then
                    If eDFileTypeT.Length = 0 Then

                        eDFileTypeT = Registry.ClassesRoot.OpenSubKey(eDSubKeyName).GetValue("").ToString

                        eDfileExtension = eDFileTypeT
                        Return eDFileTypeT
                    ElseIf (Registry.ClassesRoot.OpenSubKey(eDSubKeyName).GetValue("").ToString.Length = 0) Then
                        eDFileTypeT = Registry.ClassesRoot.OpenSubKey(eDSubKeyName).GetValue("").ToString
                    End If

                End If
                ' The scan stops at the matching key even when its default value is empty, so ""
                ' is returned in that case.
                Exit For
            End If
        Next
        Return eDFileTypeT
    End Function

    ''' <summary>
    ''' Links the ".eDTool" extension to the ProgID "eDrawing Project Tools" under
    ''' HKEY_CLASSES_ROOT. The open command runs the program's exe with the clicked file's path in
    ''' quotes, and the icon is taken from the same exe. Any exception, including the missing-file
    ''' checks below, makes it return False.
    ''' </summary>
    Public Function eDrawingFileExtensionRegister() As Boolean
        Try
            Dim eDApplicationFile As FileInfo
            Dim eDIconFile As FileInfo
            Const eDFileExtension As String = ".eDTool"
            Dim eDFileType As String = "eDrawing Project Tools"

            eDIconFile = Nothing
            '   File finder.
            eDApplicationFile = New FileInfo(eDrawingDefaultProgramDir & "\" & "eDrawing.exe")
            eDIconFile = New FileInfo(eDrawingDefaultProgramDir & "\" & "eDrawing.exe")
            '   Verify that application and icon exist.
            If Not eDIconFile.Exists Then
                ' These ArgumentExceptions are caught by this method's own handler and come back
                ' as False.
                Throw New ArgumentException("Icon file does not exist", "iconPath")
            End If

            If Not eDApplicationFile.Exists Then
                Throw New ArgumentException(eDrawingDefaultProgramDir & "\" & "eDrawing.exe", "applicationFile")
            End If

            '   Create the file-association for the project extension.
            My.Computer.Registry.ClassesRoot.CreateSubKey(eDFileExtension).SetValue("", "eDrawing Project Tools", RegistryValueKind.String)
            '   Create file-open command.
            My.Computer.Registry.ClassesRoot.CreateSubKey("eDrawing Project Tools" + "\shell\open\command").SetValue("", eDApplicationFile.FullName & " ""%l"" ", RegistryValueKind.String)
            '   (Optional) Create a description for the file type.
            My.Computer.Registry.ClassesRoot.CreateSubKey("eDrawing Project Tools").SetValue("", eDFileType)
            '   Assign icon to file type.
            If eDIconFile IsNot Nothing Then
                My.Computer.Registry.ClassesRoot.CreateSubKey("eDrawing Project Tools" + "\DefaultIcon").SetValue("", eDIconFile.FullName, RegistryValueKind.String)
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

End Module

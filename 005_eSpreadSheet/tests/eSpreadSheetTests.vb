Imports System.Collections.ObjectModel
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test shares My.Application's one command line and its default main form, which is why the
''' assembly attribute above turns off parallel runs. Each test disposes the form through Using, so
''' the next Start gets a new default instance.
''' </summary>
Public Class eSpreadSheetTests
    ' Shows the main form that My.Application starts, as if the program had been given these arguments.
    Private Shared Function Start(ParamArray args As String()) As Global.eSpreadSheet.eSpreadSheet
        ' The non-public InternalCommandLine property is set by reflection so that My.Application
        ' sees these arguments. It is set before the form is shown, so any code that reads the
        ' command line on showing gets them.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).
            SetValue(Global.eSpreadSheet.My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
        Dim main = Global.eSpreadSheet.My.MyProject.Forms.eSpreadSheet
        main.Show()
        Return main
    End Function

    ' A minimal xlsx: each sheet is its name followed by the values of its first row (strings or numbers).
    Private Shared Sub WriteWorkbook(path As String, ParamArray sheets As Object()())
        ' The package relationships point to xl/workbook.xml. The workbook lists sheet i as r:id
        ' "r{i+1}", and workbook.xml.rels maps that id to s{i+1}.xml. With two sheets, for
        ' example, this gives r1 to s1.xml and r2 to s2.xml.
        Const ns = "http://schemas.openxmlformats.org/spreadsheetml/2006/main", rel = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        Const pkg = "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">"
        Dim parts As New Dictionary(Of String, String) From {
            {"_rels/.rels", $"{pkg}<Relationship Id=""r0"" Type=""{rel}/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", $"<workbook xmlns=""{ns}"" xmlns:r=""{rel}""><sheets>{String.Concat(sheets.Select(Function(s, i) $"<sheet name=""{s(0)}"" sheetId=""{i + 1}"" r:id=""r{i + 1}""/>"))}</sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", $"{pkg}{String.Concat(sheets.Select(Function(s, i) $"<Relationship Id=""r{i + 1}"" Type=""{rel}/worksheet"" Target=""s{i + 1}.xml""/>"))}</Relationships>"}}
        For i = 0 To sheets.Length - 1
            ' Cell references come from ChrW(65 + c), so the values land in A1, B1 and so on, and
            ' only 26 fit. Strings become inline strings and anything else a <v> value: the sheet
            ' {"Count", 12, 7} gives A1=12 and B1=7.
            Dim cells = sheets(i).Skip(1).Select(Function(v, c) If(TypeOf v Is String, $"<c r=""{ChrW(65 + c)}1"" t=""inlineStr""><is><t>{v}</t></is></c>", $"<c r=""{ChrW(65 + c)}1""><v>{v}</v></c>"))
            parts.Add($"xl/s{i + 1}.xml", $"<worksheet xmlns=""{ns}""><sheetData><row r=""1"">{String.Concat(cells)}</row></sheetData></worksheet>")
        Next
        ' ZipArchiveMode.Create fails on a file that already exists, so a file left by an earlier
        ' run is removed first.
        File.Delete(path)
        Using zip = ZipFile.Open(path, ZipArchiveMode.Create)
            For Each part In parts
                ' Disposing each writer closes its entry stream before the next CreateEntry,
                ' because Create mode allows only one open entry at a time.
                Using writer As New StreamWriter(zip.CreateEntry(part.Key).Open())
                    writer.Write(part.Value)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StartsWithoutAFileUntitled()
        Using main = Start()
            ' With no file, the title has no name part and Tag holds an empty string.
            Assert.Equal("eSpreadSheet By dalsaTra", main.Text)
            Assert.Equal("", main.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub StartsWithAWorkbookAndShowsItsSheets()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "Stock.xlsx")
        WriteWorkbook(path, {"Fruit", "Apple", "Mango"}, {"Count", 12, 7})
        Using main = Start(path)
            ' The title gains the file name without its extension, while Tag keeps the full path.
            Assert.Equal("eSpreadSheet By dalsaTra - Stock", main.Text)
            Assert.Equal(path, main.Tag)
            Dim pages = main.eSpreadsheetT.TabPages.Cast(Of TabPage)
            Assert.Equal({"Fruit", "Count"}, pages.Select(Function(p) p.Text))
            ' The grid that shows each sheet is the first control on its tab.
            Dim grids = pages.Select(Function(p) CType(p.Controls(0), DataGridView)).ToList()
            ' Fruit's third cell exists but is empty: the grid has more columns than the sheet's
            ' row fills.
            Assert.Equal({"Apple", "Mango", Nothing}, {grids(0)(0, 0).Value, grids(0)(1, 0).Value, grids(0)(2, 0).Value})
            ' Numeric cells come back as Double, so 12 reads as 12.0.
            Assert.Equal({12.0, 7.0}, {grids(1)(0, 0).Value, grids(1)(1, 0).Value})
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub HelpButtonShowsAboutOwnedByTheMainWindow()
        Using main = Start()
            Dim aboutOwner As Form = Nothing, enabledWhileShown = True
            ' The timer polls every 300 ms while the About box runs modally, and it is the only
            ' code that can close the box.
            Dim eTimer As New Timer With {.Interval = 300}
            AddHandler eTimer.Tick,
                Sub()
                    Dim about = Application.OpenForms.Cast(Of Form).OfType(Of dalsaTra.dalsaTraAbout).FirstOrDefault()
                    ' Until the About box appears, each tick returns and the timer keeps running.
                    If about Is Nothing Then Return
                    eTimer.Stop()
                    aboutOwner = about.Owner
                    enabledWhileShown = main.Enabled
                    about.Close()
                End Sub
            eTimer.Start()
            ' The search looks through all child controls, and the cast holds because the
            ' ButtonItem stub shows as a Button of the same Name. PerformClick returns only after
            ' the timer has closed the modal About box.
            CType(main.Controls.Find("HelpStripButton", True)(0), Button).PerformClick()
            ' If the About box never appeared, the timer is stopped here and aboutOwner stays
            ' Nothing, so the next assert fails.
            eTimer.Stop()
            Assert.Same(main, aboutOwner)
            ' A modal About box disables its owner while it is open, and the form is enabled again
            ' once the box closes.
            Assert.False(enabledWhileShown)
            Assert.True(main.Enabled)
        End Using
    End Sub
End Class

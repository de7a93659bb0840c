Imports System.Reflection
Imports dalsaTra
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' ShowDialog blocks the test until the box closes, so each test answers its dialogs from WinForms
''' timers queued before the call that opens them.
''' </summary>
Public Class dalsaTraTests
    ' Answers the next modal box with a click on its button of that name, keeping the texts it showed.
    Private Shared Sub ClickInBox(buttonName As String, shown As List(Of String))
        ' The tick is raised by the UI thread's message loop, which the modal box's ShowDialog
        ' keeps running, so it fires while the box is open.
        Dim eTimer As New Timer With {.Interval = 100}
        AddHandler eTimer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim found = box.Controls.Find(buttonName, True)
                    ' Modal leaves out non-modal forms that also hold a control of that name; the
                    ' timer stops before the click, so one call answers exactly one box.
                    If box.Modal AndAlso found.Length > 0 Then
                        eTimer.Stop()
                        ' The message comes before the details, so each box answered adds two
                        ' entries in that order.
                        shown.AddRange(box.Controls.Find("eOMessage", True).Concat(box.Controls.Find("eODetails", True)).Select(Function(c) c.Text))
                        CType(found(0), Button).PerformClick()
                    End If
                Next
            End Sub
        eTimer.Start()
    End Sub

    <Fact>
    Public Sub AboutDisablesItsOwnerUntilEscape()
        Using owner As New Form
            owner.Show()
            Dim about As New dalsaTraAbout, ownerEnabledWhileShown As Boolean = True, texts As New List(Of String)
            ' 300 ms gives the About dialog time to open; while it is modal, ShowDialog keeps its
            ' owner disabled, which the tick records.
            Dim eTimer As New Timer With {.Interval = 300}
            AddHandler eTimer.Tick,
                Sub()
                    eTimer.Stop()
                    ownerEnabledWhileShown = owner.Enabled
                    texts.AddRange({"eWLicenseeT", "eWLicenseSrNoT", "eWLicenseAddressT", "eDKL1", "KryptonLabel1"}.Select(Function(n) about.Controls(n).Text))
                    ' OnKeyPress is protected, so reflection calls it with character 27, Escape,
                    ' which is expected to close the dialog and let ShowDialog below return.
                    GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(about, {New KeyPressEventArgs(ChrW(27))})
                End Sub
            eTimer.Start()
            about.ShowDialog(owner)
            Assert.False(ownerEnabledWhileShown)
            Assert.Equal({"CONTOSO SYSTEMS", "000-000-001"}, texts.Take(2))
            Assert.StartsWith("100, SAMPLE PLAZA", texts(2))
            Assert.Equal({"eDrawing", "eContactOrganiser"}, texts.Skip(3))
            Assert.True(owner.Enabled)
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub MessageBoxesShowTheirTextsAndReturnTheButtonChosen()
        Dim shown As New List(Of String)
        ' The answer is queued first because eOMsgBoxOk does not return until its box is closed.
        ClickInBox("eOOK", shown)
        eOMsgBoxOk("List Reloaded", MessageBoxIcon.Information, "From eWWebPages.txt")
        Assert.Equal({"List Reloaded", "From eWWebPages.txt"}, shown)
        ' Each Yes/No answer needs its own ClickInBox, since each stops after its first click.
        ClickInBox("eONo", shown)
        Assert.Equal(DialogResult.No, eOMsgBoxYesNo("Save???", MessageBoxIcon.Question, ""))
        ClickInBox("eOYes", shown)
        Assert.Equal(DialogResult.Yes, eOMsgBoxYesNo("Save???", MessageBoxIcon.Question, ""))
    End Sub

    <Fact>
    Public Sub InputCheckRefusesAnEmptyField()
        Dim name As New TextBox With {.Text = "Ravi"}, mobile As New TextBox With {.Text = "98450"}
        Assert.True(eOInputValidityCheck("Enter Valid Details", name, mobile))
        Dim shown As New List(Of String)
        ' With both fields filled no box appears, so no answer was queued; emptying the second
        ' field makes the check warn and return False.
        mobile.Text = ""
        ClickInBox("eOOK", shown)
        Assert.False(eOInputValidityCheck("Enter Valid Details", name, mobile))
        Assert.Equal("Enter Valid Details", shown(0))
    End Sub
End Class

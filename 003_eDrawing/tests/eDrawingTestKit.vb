Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Reflection
Imports ComponentFactory.Krypton.Toolkit

''' <summary>Starts the program's own main form and acts on it the way a user would.</summary>
Module eDrawingTestKit
    Private lastMain As Form

    ''' <summary>The program's main form (My.Forms.eDrawing), started afresh with these command line arguments.</summary>
    Function StartMain(ParamArray args As String()) As Global.eDrawing.eDrawing
        Dim forms = Global.eDrawing.My.MyProject.Forms
        If lastMain IsNot Nothing AndAlso Not lastMain.IsDisposed Then
            PadOf(lastMain).Tag = ""  ' the test's drawing is dropped unasked
            lastMain.Close()
        End If
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).
            SetValue(Global.eDrawing.My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
        Dim main = forms.eDrawing
        lastMain = main
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Function PadOf(main As Form) As Global.eDrawing.eDrawingPad
        Return main.Controls.OfType(Of Global.eDrawing.eDrawingPad)().Single()
    End Function

    Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each child In AllControls(c)
                Yield child
            Next
        Next
    End Function

    ''' <summary>The button a header shows for this spec.</summary>
    Function ButtonOf(pad As Control, spec As ButtonSpec) As Button
        Return AllControls(pad).OfType(Of KryptonHeader)().Select(Function(h) h.ButtonOf(spec)).First(Function(b) b IsNot Nothing)
    End Function

    Sub ClickSpec(pad As Control, spec As ButtonSpec)
        ButtonOf(pad, spec).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Answers the next modal boxes in turn, one step each, from a timer.</summary>
    Sub Answer(ParamArray steps As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(steps), handled As New HashSet(Of Form)
        Dim eTimer As New Timer With {.Interval = 100}
        AddHandler eTimer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f))
                If box Is Nothing Then Return
                handled.Add(box)
                pending.Dequeue()(box)
                If pending.Count = 0 Then eTimer.Stop()
            End Sub
        eTimer.Start()
    End Sub

    ''' <summary>Clicks a button of a task dialog, keeping the text it showed.</summary>
    Function TaskButton(name As String, shown As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   shown.Add(box.Controls.Find("Content", True).Single().Text)
                   CType(box.Controls.Find(name, True).Single(), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Types a path into a file dialog and clicks Open/Save, or clicks Cancel for Nothing.</summary>
    Function FileAnswer(path As String) As Action(Of Form)
        Return Sub(box)
                   Dim all = AllControls(box).ToList()
                   If path IsNot Nothing Then all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   all.OfType(Of Button)().First(Function(b) If(path Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "Save")).PerformClick()
               End Sub
    End Function

    ''' <summary>A drawing file written by the engine's DrwSave, holding one entity of this command.</summary>
    Function SavedDrawing(command As Integer) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "eDrawingTest" & command & ".dwg")
        Dim wnd = Lcad.CreateWindow(IntPtr.Zero, 0), drw = Lcad.CreateDrawing()
        Lcad.DrwNew(drw, "", wnd)
        Lcad.WndExeCommand(wnd, command, 0)
        Lcad.DrwSave(drw, path, True, wnd)
        Lcad.DeleteWindow(wnd)
        Lcad.DeleteDrawing(drw)
        Return path
    End Function

    Function Entities(pad As Global.eDrawing.eDrawingPad) As String()
        Return Lcad.DrwEntities(Lcad.PropGetHandle(pad.eDBWind, 324)).ToArray()
    End Function
End Module

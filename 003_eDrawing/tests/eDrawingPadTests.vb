Imports ComponentFactory.Krypton.Toolkit
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class eDrawingPadTests
    <Fact>
    Public Sub StartDocksThePadOnTheEngineAndInsertsTheFileArgument()
        Dim main = StartMain()
        Dim pad = PadOf(main)
        Assert.Equal(DockStyle.Fill, pad.Dock)
        Assert.True(Lcad.IsInitialized)
        ' Each handle must be the engine object of the expected kind, and the window's property
        ' 324 must hold the pad's own drawing.
        Assert.Equal({"window", "drawing", "props"}, {Lcad.ObjectKind(pad.eDBWind), Lcad.ObjectKind(pad.eDBDraw), Lcad.ObjectKind(pad.eDBProp)})
        Assert.Equal(pad.eDBDraw, Lcad.PropGetHandle(pad.eDBWind, 324))
        Assert.False(ButtonOf(pad, pad.eDKmPrint).Visible)
        Assert.False(ButtonOf(pad, pad.eDKmExport).Visible)
        Assert.True(ButtonOf(pad, pad.eDKmSave).Visible)
        Assert.Empty(Entities(pad))

        ' Starting with a saved drawing as the argument inserts its single entity of kind 209 and
        ' leaves property 3005 False, the flag the drawing commands set in the next test.
        pad = PadOf(StartMain(SavedDrawing(209)))
        Assert.Equal({"209,0"}, Entities(pad))
        Assert.False(Lcad.PropGetBool(pad.eDBDraw, 3005))
    End Sub

    <Fact>
    Public Sub ToolButtonsGiveTheWindowTheirCommand()
        Dim pad = PadOf(StartMain())
        ' Each button maps to a command and mode; XLine and Ray share command 203 and differ only
        ' in mode, 3 and 4.
        Dim expected = New Dictionary(Of ButtonSpec, Integer()) From {
            {pad.eDKmLine, {202, 0}}, {pad.eDKmXLine, {203, 3}}, {pad.eDKmRay, {203, 4}}, {pad.eDKmHatch, {233, 0}},
            {pad.eDKmMove, {308, 0}}, {pad.eDKmFillet, {326, 0}},
            {pad.eDKmDimLinear, {221, 0}}, {pad.eDKmDimStyle, {512, 0}},
            {pad.eDKmArea, {112, 0}}, {pad.eDKmDistance, {111, 0}},
            {pad.eDKmZoomIn, {401, 0}}, {pad.eDKmPan, {400, 0}},
            {pad.eDKmLayers, {501, 0}}, {pad.eDKmDrgParameter, {522, 0}},
            {pad.eDKmUnDo, {304, 0}}, {pad.eDKmReDo, {305, 0}},
            {pad.eDKmCut, {301, 0}}, {pad.eDKmPaste, {303, 0}}}
        For Each pair In expected
            ClickSpec(pad, pair.Key)
            Assert.Equal(pair.Value, Lcad.WndLastCommand(pad.eDBWind))
        Next
        ' A drawing command marks the drawing modified, and the engine's event tells the pad.
        Assert.True(Lcad.PropGetBool(pad.eDBDraw, 3005))
        ' The pad marks itself modified with "*" in its Tag.
        Assert.Equal("*", pad.Tag)
    End Sub

    <Fact>
    Public Sub AidButtonsToggleAndWriteTheirWindowProperty()
        Dim pad = PadOf(StartMain())
        ' All ten snap bits are set at start: 1023.
        Assert.Equal(1023, Lcad.PropGetInt(pad.eDBWind, 360))
        ' Grid starts checked; the first click unchecks it and sets property 371 True, and the
        ' second reverses both.
        ClickSpec(pad, pad.eDKMGrid)
        Assert.Equal(ButtonCheckState.Unchecked, pad.eDKMGrid.Checked)
        Assert.True(Lcad.PropGetBool(pad.eDBWind, 371))
        ClickSpec(pad, pad.eDKMGrid)
        Assert.Equal(ButtonCheckState.Checked, pad.eDKMGrid.Checked)
        Assert.False(Lcad.PropGetBool(pad.eDBWind, 371))
        ClickSpec(pad, pad.eDKMSnap)
        Assert.Equal(ButtonCheckState.Checked, pad.eDKMSnap.Checked)
        Assert.False(Lcad.PropGetBool(pad.eDBWind, 360))
        ClickSpec(pad, pad.eDKMSnap)
        Assert.True(Lcad.PropGetBool(pad.eDBWind, 360))
        ClickSpec(pad, pad.eDKMOrtho)
        Assert.True(Lcad.PropGetBool(pad.eDBWind, 1016))
        ClickSpec(pad, pad.eDKMOrtho)
        Assert.False(Lcad.PropGetBool(pad.eDBWind, 1016))
        ' The line-weight button switches property 3063 from 1 to 2 and back.
        ClickSpec(pad, pad.eDKMLWTB)
        Assert.Equal(2, Lcad.PropGetInt(pad.eDBWind, 3063))
        ClickSpec(pad, pad.eDKMLWTB)
        Assert.Equal(1, Lcad.PropGetInt(pad.eDBWind, 3063))
    End Sub

    <Fact>
    Public Sub SaveOpenAndImportGoThroughTheFileDialogs()
        Dim pad = PadOf(StartMain())
        Dim saved = IO.Path.Combine(IO.Path.GetTempPath(), "eDrawingSaved.dwg")
        IO.File.Delete(saved)
        ' A line is drawn first so the save has an entity to write.
        ClickSpec(pad, pad.eDKmLine)
        Answer(FileAnswer(saved))
        ClickSpec(pad, pad.eDKmSave)
        Assert.True(IO.File.Exists(saved))

        Dim shown As New List(Of String)
        ClickSpec(pad, pad.eDKmCircle)
        ' The circle marks the drawing modified, so Open first asks whether to save; No, then the
        ' save dialog answered with the saved path.
        Answer(TaskButton("No", shown), FileAnswer(saved))
        ClickSpec(pad, pad.eDKmOpen)
        ' Only the saved line remains, so the unsaved circle was dropped, and the window still
        ' shows the pad's drawing.
        Assert.Equal({"202,0"}, Entities(pad))
        Assert.Equal(pad.eDBDraw, Lcad.PropGetHandle(pad.eDBWind, 324))

        Answer(TaskButton("No", shown), FileAnswer(SavedDrawing(210)))
        ClickSpec(pad, pad.eDKmImport)
        ' Import adds the file's entity to the drawing instead of replacing it.
        Assert.Equal({"202,0", "210,0"}, Entities(pad))

        ' A cancelled dialog leaves the drawing alone; New clears it.
        Answer(TaskButton("No", shown), FileAnswer(Nothing))
        ClickSpec(pad, pad.eDKmOpen)
        Answer(TaskButton("No", shown), FileAnswer(Nothing))
        ClickSpec(pad, pad.eDKmImport)
        Assert.Equal({"202,0", "210,0"}, Entities(pad))
        Answer(TaskButton("No", shown))
        ClickSpec(pad, pad.eDKmNew)
        Assert.Empty(Entities(pad))
        ' Five No answers: Open, Import, the cancelled Open, the cancelled Import and New, because
        ' the drawing stayed modified after the import.
        Assert.Equal(Enumerable.Repeat("Drawing Is Modified. Save???", 5), shown)

        ' Yes saves first and clears the modified mark, so the next New asks nothing.
        IO.File.Delete(saved)
        ClickSpec(pad, pad.eDKmLine)
        Answer(TaskButton("Yes", shown), FileAnswer(saved))
        ClickSpec(pad, pad.eDKmNew)
        ' The saved file holds a header line followed by one line for the line entity.
        Assert.Equal({"LCAD-STAND-IN DRAWING 1", "202,0"}, IO.File.ReadAllLines(saved))
        Assert.Equal("", pad.Tag)
        ClickSpec(pad, pad.eDKmNew)
        ' The count stays at 6: Yes added the sixth question, and the second New asked none.
        Assert.Equal(6, shown.Count)

        ' Yes with the save dialog cancelled keeps the drawing and its modified mark.
        ClickSpec(pad, pad.eDKmLine)
        Answer(TaskButton("Yes", shown), FileAnswer(Nothing))
        ClickSpec(pad, pad.eDKmNew)
        Assert.Equal({"202,0"}, Entities(pad))
        ' The line survives and the Tag keeps "*", so the next New will ask again.
        Assert.Equal("*", pad.Tag)
    End Sub

    <Fact>
    Public Sub BlockDeleteEventGivesTheNameAndKeepsThePadsWindow()
        Dim pad = PadOf(StartMain())
        Dim wind = pad.eDBWind, deleted As String = Nothing
        ' The event carries no arguments; the handler reads the block's name from the pad.
        AddHandler pad.eDDeletedBlock, Sub() deleted = pad.eDDeletedBlockName
        ' An event from the engine: its view handle (12004) and the deleted block (12007).
        Dim ev = Lcad.CreateProps(IntPtr.Zero), block = Lcad.CreateProps(IntPtr.Zero)
        Lcad.PropPutStr(block, 5531, "MOTOR-01")
        ' A fresh window handle, not the pad's, goes in 12004, so the test can check the pad keeps
        ' its own eDBWind afterwards.
        Lcad.PropPutHandle(ev, 12004, Lcad.CreateWindow(IntPtr.Zero, 0))
        Lcad.PropPutHandle(ev, 12007, block)
        ' The event properties are passed as an Integer handle.
        pad.eDProcEventBlockDelete(ev.ToInt32())
        Assert.Equal("MOTOR-01", deleted)
        Assert.Equal(wind, pad.eDBWind)
    End Sub

    <Fact>
    Public Sub PropertyWindowCollapsesAndExpands()
        Dim pad = PadOf(StartMain())
        ' Collapsing shrinks the property window to 0 width and swaps the collapse button for the
        ' expand one; the Property button restores 200.
        ClickSpec(pad, pad.eDPropertyCollapse)
        Assert.Equal(0, pad.eDPropertyWindow.Width)
        Assert.False(pad.eDPropertyCollapse.Visible)
        Assert.True(pad.eDPropertyExpand.Visible)
        ClickSpec(pad, pad.eDKmProperty)
        Assert.Equal(200, pad.eDPropertyWindow.Width)
        Assert.True(pad.eDPropertyCollapse.Visible)
        Assert.False(pad.eDPropertyExpand.Visible)
    End Sub

    <Fact>
    Public Sub HelpAndAboutButtonsOpenTheAboutDialog()
        Dim main = StartMain()
        Dim opened As New List(Of Form)
        ' Records each About box and closes it; one is queued before each click, since About opens
        ' modally.
        Dim closeAbout As Action(Of Form) = Sub(box)
                                                opened.Add(box)
                                                box.Close()
                                            End Sub
        Answer(closeAbout)
        main.FormElement.TitleBar.HelpButton.PerformClick()
        Answer(closeAbout)
        ClickSpec(PadOf(main), main.eDAboutB)
        Assert.Equal(2, opened.Count)
        Assert.All(opened, Sub(f) Assert.IsType(Of dalsaTra.dalsaTraAbout)(f))
    End Sub

    <Fact>
    Public Sub EncryptedFileDecryptsBackToItsText()
        StartMain()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "eDrawingCrypt.txt")
        IO.File.WriteAllText(path, "PANEL GA 415V")
        ' Encrypting in place replaces the text, so the plain word no longer appears; decrypting
        ' with the same second argument restores it exactly.
        Global.eDrawing.eDrawingGlobals.eDrawingEncryptFile(path, "eDrawingCrypt.tmp")
        Assert.DoesNotContain("PANEL", IO.File.ReadAllText(path))
        Global.eDrawing.eDrawingGlobals.eDrawingDecryptFile(path, "eDrawingCrypt.tmp")
        Assert.Equal("PANEL GA 415V", IO.File.ReadAllText(path))
    End Sub
End Class

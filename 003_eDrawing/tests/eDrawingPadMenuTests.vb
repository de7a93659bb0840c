''' <summary>
''' Checks that the drawing pad's pop-up menus drive the drawing engine: a toolbar button opens a
''' menu, and each item clicked should leave a given command and mode in the engine window's
''' last-command record, or a given value in a window property. AssertCommands ties a menu's items
''' to modes 1, 2, 3 and so on in the order passed. The last test closes the main window three ways
''' and checks the pad's close decision, kept in its Tag, and that every engine handle and the
''' engine itself are released.
''' </summary>
Public Class eDrawingPadMenuTests
    Private Shared Sub AssertCommands(pad As Global.eDrawing.eDrawingPad, command As Integer, items As ToolStripMenuItem())
        For n = 1 To items.Length
            items(n - 1).PerformClick()
            ' For command 316 and {FrontTM, BackTM, AboveTM, UnderTM} the expected records are
            ' {316,1}, {316,2}, {316,3} and {316,4}.
            Assert.Equal({command, n}, Lcad.WndLastCommand(pad.eDBWind))
        Next
    End Sub

    <Fact>
    Public Sub OrderMenuItemsGiveTheirOrder()
        Dim pad = PadOf(StartMain())
        ClickSpec(pad, pad.eDKmOrderObject)
        Assert.True(pad.eDmOrderObjectCM.Visible)
        AssertCommands(pad, 316, {pad.FrontTM, pad.BackTM, pad.AboveTM, pad.UnderTM})
    End Sub

    <Fact>
    Public Sub RectangleMenuItemsGiveTheirMode()
        Dim pad = PadOf(StartMain())
        ClickSpec(pad, pad.eDKmRectangle)
        AssertCommands(pad, 208, {pad.PointRect2TM, pad.PointRect3TM, pad.CenterSizeAngleTM})
    End Sub

    <Fact>
    Public Sub ArcMenuItemsGiveTheirModeInMenuOrder()
        Dim pad = PadOf(StartMain())
        ClickSpec(pad, pad.eDKmArc)
        ' Passing the menu's own items checks modes in menu order, and the count below ensures all
        ' eleven were checked.
        AssertCommands(pad, 210, pad.eDmArcCM.Items.Cast(Of ToolStripMenuItem)().ToArray())
        Assert.Equal(11, pad.eDmArcCM.Items.Count)
    End Sub

    <Fact>
    Public Sub OsnapButtonOpensTheSnapMenu()
        Dim pad = PadOf(StartMain())
        Assert.False(pad.eDmObjectSnapCM.Visible)
        ClickSpec(pad, pad.eDKMOsnap)
        Assert.True(pad.eDmObjectSnapCM.Visible)
    End Sub

    <Fact>
    Public Sub SnapMenuItemsWriteTheirSnapBits()
        Dim pad = PadOf(StartMain())
        ClickSpec(pad, pad.eDKMOsnap)
        ' The ten snap items are the single bits 1 to 512; AllPointTM writes their sum, 1023, and
        ' CancelSnapTM writes 0.
        Dim bits = New Dictionary(Of ToolStripMenuItem, Integer) From {
            {pad.SnapToNodeTM, 1}, {pad.SnapToEndPointsTM, 2}, {pad.SnapToMiddlePointTM, 4}, {pad.SnapToCenterPointTM, 8},
            {pad.SnapToNearerTM, 16}, {pad.SnapToInterSectionTM, 32}, {pad.SnapToPerpendicularTM, 64}, {pad.SnapToTangentTM, 128},
            {pad.SnapToQuadrantTM, 256}, {pad.SnapToInsertionTM, 512}, {pad.CancelSnapTM, 0}, {pad.AllPointTM, 1023}}
        For Each pair In bits
            pair.Key.PerformClick()
            Assert.Equal(pair.Value, Lcad.PropGetInt(pad.eDBWind, 360))
        Next
        pad.SettingTM.PerformClick()
        ' The settings item gives command 102 with mode 0.
        Assert.Equal({102, 0}, Lcad.WndLastCommand(pad.eDBWind))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowAsksWhenModifiedAndReleasesTheEngine()
        Dim shown As New List(Of String)
        ' With no reply the drawing is never touched, so closing asks nothing and the Tag reads
        ' "Not Modified"; only the Yes and No runs add a question, hence two entries.
        For Each reply In {"Yes", "No", Nothing}
            Dim main = StartMain()
            Dim pad = PadOf(main)
            Dim engineHandles = {pad.eDBProp, pad.eDBWind, pad.eDBDraw}
            If reply IsNot Nothing Then
                ClickSpec(pad, pad.eDKmLine)
                Answer(TaskButton(reply, shown))
            End If
            main.Close()
            Assert.Equal(If(reply = "Yes", "Close Without Saving", If(reply = "No", "Wait for Saving", "Not Modified")), pad.Tag)
            ' Each of the pad's three engine handles must be gone after the window closes.
            Assert.All(engineHandles, Sub(h) Assert.Null(Lcad.ObjectKind(h)))
            Assert.False(Lcad.IsInitialized)
        Next
        Assert.Equal(Enumerable.Repeat("Do You Want To Close Without Saving...???", 2), shown)
    End Sub
End Class

' Hosts a drawing pad control that wraps the Lcad library: it sets up the library, one window, one
' drawing and one property panel. It then routes library events and menu clicks back to those
' handles. The handles eDBWind, eDBDraw, eDBProp and eDBEvent live in shared fields that are set
' once in eDCreateDRGPAD. The file commands replace eDBDraw later, and the Disposed handler
' releases the handles. Library events pass through ProcLcEvent, which picks a handler by event
' type and then marks the control's Tag with "*" whenever the drawing reports a change. The New,
' Open and Import commands read that mark to offer a save first. Most menu handlers only forward a
' command number to the window through WndExeCommand, and the library then runs the command
' interactively.
Imports Lcad
Imports eDrawing.eDrawingGlobals

Partial Public Class eDrawingPad
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs once when the control loads. eDCreateDRGPAD must run before DrwNew, because DrwNew
    ''' needs the window and drawing handles that eDCreateDRGPAD creates.
    ''' </summary>
    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SuspendLayout()
        Call eDCreateDRGPAD()
        ' Starts an empty drawing with no file name in the pad's window, so the pad opens blank.
        Call DrwNew(eDBDraw, "", eDBWind)
        Call ResumeLayout()
        ' The resize handler is called by hand after layout resumes, so the library window and
        ' property panel match the panel sizes as they stand once layout is done.
        Call Refresh()
        Call eDPanelDRGPAD_Resize(sender, e)
    End Sub
    ''' <summary>
    ''' Turns the Tag modified state into a final status string, then releases the library objects.
    ''' The result is left in Tag for whoever still holds the control after it is disposed.
    ''' </summary>
    Private Sub Me_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' "*" is the modified mark set by the event handlers. Only in that case is the user asked,
        ' and the answer decides between the two close strings.
        If (Me.Tag = "*") Then
            If (eDrawingMsgBox(eDrawingErrorMsgHeader(4), "Do You Want To Close Without Saving...???",
                               MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                               "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing,
                               MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes) Then
                ' Reached when the user answers Yes to closing without saving.
                Me.Tag = "Close Without Saving"
            Else
                ' Any answer other than Yes ends up here.
                Me.Tag = "Wait for Saving"
            End If
        ElseIf (Me.Tag = "Data Modified") Then
            ' "Data Modified" is not set anywhere in this file; it is only translated here to
            ' "Modified".
            Me.Tag = "Modified"
        Else
            ' Covers every other Tag value, including empty and Nothing.
            Me.Tag = "Not Modified"
        End If
        ' Delete Windows
        Call DeleteProps(eDBProp)
        ' The property panel was linked to the window by WndSetProps, so it is deleted before the
        ' window, and the drawing after both.
        Call DeleteWindow(eDBWind)
        Call DeleteDrawing(eDBDraw)
        ' Uninitialize runs last, after all three handles have been released.
        Call Uninitialize(-1)
    End Sub
#Region "Creating and geometry confirmation Starts Here. Don't Alter Anything Till the End"
    ''' <summary>
    ''' Keeps both library surfaces sized to their host panels. For example, a 200 by 400 property
    ''' panel gives the props an origin at 1,1 and a size of 199 by 399, which leaves a one-pixel
    ''' border.
    ''' </summary>
    Private Sub eDPanelDRGPAD_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDPanelDRGPAD.Resize
        ' The library window always fills the whole drawing panel from its top-left corner.
        Call WndResize(eDBWind, 0, 0, eDPanelDRGPAD.Width, eDPanelDRGPAD.Height)
        Call PropsResize(eDBProp, 1, 1, eDPropertyPanel.Width - 1, eDPropertyPanel.Height - 1)
    End Sub
    ''' <summary>
    ''' Collapsing swaps which of the two buttons is visible, so exactly one of collapse and expand
    ''' shows. It also shrinks the property window to width 0.
    ''' </summary>
    Private Sub eDPropertyCollapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDPropertyCollapse.Click
        eDPropertyCollapse.Visible = False
        eDPropertyExpand.Visible = True
        eDPropertyWindow.Width = 0
        ' The left offset of 30 differs from the 1 used in the expanded and resize cases. This
        ' moves the props origin across while the width and height are still taken from the panel.
        Call PropsResize(eDBProp, 30, 1, eDPropertyPanel.Width - 1, eDPropertyPanel.Height - 1)
        Call Refresh()
    End Sub
    ''' <summary>
    ''' Also wired to eDKmProperty.Click, so that menu item always expands the panel rather than
    ''' toggling it.
    ''' </summary>
    Private Sub eDPropertyExpand_Click(sender As Object, e As EventArgs) Handles eDPropertyExpand.Click, eDKmProperty.Click
        eDPropertyCollapse.Visible = True
        eDPropertyExpand.Visible = False
        ' Width 200 restores the property window; the props are then placed back at the one-pixel
        ' inset used by the resize handler.
        eDPropertyWindow.Width = 200
        Call PropsResize(eDBProp, 1, 1, eDPropertyPanel.Width - 1, eDPropertyPanel.Height - 1)
        Call Refresh()
    End Sub

    ''' <summary>
    ''' Sets up the library and builds the window, drawing and property panel in a fixed order.
    ''' Later code relies on every handle made here.
    ''' </summary>
    Private Sub eDCreateDRGPAD()
        ' One delegate instance is kept in the shared eDBEvent field, registered for all six event
        ' types below, and stays referenced for as long as the field holds it.
        eDBEvent = AddressOf ProcLcEvent
        ' Each registration hands the same ProcLcEvent callback to the library for one event type.
        ' ProcLcEvent has cases for 106, 105, 103, 111 and 140, so a type-112 event only triggers
        ' its modified check.
        Lcad.EventSetProc(106, eDBEvent, LC_HANDLE_NULL, 0)
        Lcad.EventSetProc(105, eDBEvent, LC_HANDLE_NULL, 0)
        Lcad.EventSetProc(103, eDBEvent, LC_HANDLE_NULL, 0)
        Lcad.EventSetProc(111, eDBEvent, LC_HANDLE_NULL, 0)
        Lcad.EventSetProc(112, eDBEvent, LC_HANDLE_NULL, 0)
        Lcad.EventSetProc(140, eDBEvent, LC_HANDLE_NULL, 0)

        ' These three global settings are written on the null handle before Initialize, and the
        ' two below are written after it. Keep that order when adding settings.
        Lcad.PropPutStr(LC_HANDLE_NULL, 11, eDrawingDefaultProgramDir)
        Lcad.PropPutStr(LC_HANDLE_NULL, 17, eDrawingDefaultProgramDir)
        Lcad.PropPutBool(LC_HANDLE_NULL, 18, True)
        Initialize()
        Lcad.PropPutStr(LC_HANDLE_NULL, 1, "abcd-abcd-1234-1234")
        Lcad.PropPutStr(LC_HANDLE_NULL, 3, "eDrawing")
        ' The window is created as a child of the drawing panel's handle, so the panel must
        ' already have a handle. It is sized to the panel straight away, before any drawing
        ' exists.
        eDBWind = CreateWindow(eDPanelDRGPAD.Handle, 259)
        Call WndResize(eDBWind, 0, 0, eDPanelDRGPAD.Width, eDPanelDRGPAD.Height)
        ' The drawing is created after the window. DrwNew in MyBase_Load then ties the two
        ' together.
        eDBDraw = CreateDrawing()

        'Set Background Color

        Lcad.PropPutInt(eDBDraw, 3031, RGB(255, 255, 255))
        ' The drawing gets a white and a black colour value, and the window a light grey, RGB
        ' 192,192,192.
        Lcad.PropPutInt(eDBDraw, 3033, RGB(0, 0, 0))
        Lcad.PropPutInt(eDBWind, 378, RGB(192, 192, 192))

        ' From here on, the initial drawing-aid state is set up to match the toolbar buttons. The
        ' click handlers write 0 when a button reads Checked, so the Checked states set here match
        ' the 0 written for grid and ortho.
        Lcad.PropPutBool(eDBWind, 379, True)

        ' Grid property 371 starts at 0 and the grid button starts Checked.
        Lcad.PropPutBool(eDBWind, 371, 0)
        eDKMGrid.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Lcad.PropPutBool(eDBWind, 370, 0)
        eDKMSnap.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Lcad.PropPutBool(eDBWind, 226, True)
        Lcad.PropPutBool(eDBWind, 227, True)
        Lcad.PropPutBool(eDBWind, 228, 100)
        Lcad.PropPutBool(eDBWind, 230, RGB(255, 0, 0))
        Lcad.PropPutBool(eDBWind, 360, True)
        ' 1023 is the sum of every snap bit used by the snap menu items (1+2+4+...+512). The same
        ' value is written by AllPointTM_Click.
        Lcad.PropPutInt(eDBWind, 360, 1023)
        ' The snap button is set Checked above and then Unchecked here, so it ends up Unchecked.
        eDKMSnap.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Lcad.PropPutBool(eDBWind, 1015, 0)
        Lcad.PropPutBool(eDBWind, 1016, 0)
        eDKMOrtho.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        ' Both icon paths are built from the program directory, with one icon file for each of the
        ' two properties.
        Lcad.PropPutStr(eDBWind, 20, eDrawingDefaultProgramDir & "\eDrawing16.ico")
        Lcad.PropPutStr(eDBWind, 21, eDrawingDefaultProgramDir & "\eDrawing32.ico")
        ' The property panel is created on the property panel's own handle, sized to it, and then
        ' linked to the window. The Disposed handler deletes it before the window because of this
        ' link.
        eDBProp = CreateProps(eDPropertyPanel.Handle)
        Lcad.PropsResize(eDBProp, eDPropertyPanel.Left, eDPropertyPanel.Top, eDPropertyPanel.Width, eDPropertyPanel.Height)
        Lcad.WndSetProps(eDBWind, eDBProp)
    End Sub

#End Region
#Region "Event and window General call Back..."
    ''' <summary>
    ''' The single entry point for library events. It reads the event type, passes the event to the
    ''' matching handler, and then updates the modified mark.
    ''' </summary>
    Private Sub ProcLcEvent(ByVal eDEvent As Integer)
        Dim eDType As Integer

        ' Property 12001 of the event handle holds its type. These are the same numbers registered
        ' in eDCreateDRGPAD.
        eDType = PropGetInt(eDEvent, 12001)

        ' A type with no case, such as 112, falls through to the modified check alone.
        Select Case (eDType)
            ' Events To Draw/Command, Action, Operation, Command, ...
            Case 106                    'OK
                ProcLBDown(eDEvent)
            Case 105                'OK
                ProcMouseMove(eDEvent)
            Case 103                  'OK
                ProcWndView(eDEvent)
            Case 111
                ProcKeyPressed(eDEvent)
            Case 140
                eDProcEventBlockDelete(eDEvent)
        End Select

        ' Runs after every event, whatever its type. The mark only moves to "*" here, and it is
        ' cleared only by the file commands, which reset Tag to "".
        eDBIsDrawingChanged = (PropGetBool(eDBDraw, 3005) <> 0)           'OK
        If (eDBIsDrawingChanged) Then
            Me.Tag = "*"              'Mark Document As Modified
        End If

    End Sub

    ''' <summary>
    ''' Handles mouse-button-down events. Only command 1 does work: it adds a point at the event's
    ''' coordinates to the event's block.
    ''' </summary>
    Private Sub ProcLBDown(ByVal eDEvent As Integer)
        ' Property 12024 carries the command code; other codes skip straight to the modified
        ' check.
        Dim eDCommand As Integer = PropGetInt(eDEvent, 12024)
        Select Case (eDCommand)
            Case 1
                Dim eDBl As Integer = PropGetHandle(eDEvent, 12006)          'OK
                ' 12031 and 12032 are the same X and Y keys that ProcMouseMove reads. The new
                ' point's handle is passed to BlockUpdate.
                Dim eDPt As Integer = BlockAddPoint(eDBl, PropGetFloat(eDEvent, 12031), PropGetFloat(eDEvent, 12032))
                BlockUpdate(eDBl, -1, eDPt)
                WndRedraw(eDBWind)
                ' Return code 1 is reported to the library after the block update and the redraw.
                EventReturnCode(1)
        End Select
        ' Repeats the ProcLcEvent check. ProcLcEvent checks again on return, so the mark is set as
        ' soon as the point is added.
        eDBIsDrawingChanged = (PropGetBool(eDBDraw, 3005) <> 0)           'OK
        If (eDBIsDrawingChanged) Then
            Me.Tag = "*"              'Mark Document As Modified
        End If

    End Sub

    ''' <summary>
    ''' Reads the view handle and the cursor position, using the same coordinate keys as ProcLBDown.
    ''' </summary>
    Private Sub ProcMouseMove(ByVal eDEvent As Integer)
        Dim eDView As Integer = PropGetHandle(eDEvent, 12004)                  'OK
        Dim eDPtX As Double = PropGetFloat(eDEvent, 12031)
        Dim eDPtY As Double = PropGetFloat(eDEvent, 12032)

    End Sub

    ''' <summary>
    ''' Sets the shared eDBEventPropertyChange flag when the key value matches one of the aid
    ''' properties written elsewhere in this file (grid 371, 370, snap 360, 1015, ortho 1016). Key
    ''' 3005 refreshes the modified mark instead.
    ''' </summary>
    Private Sub ProcKeyPressed(ByVal eDEvent As Integer)
        ' The value at 5002 is read with PropGetHandle and compared as an integer.
        Dim eDKey As Integer = PropGetHandle(eDEvent, 5002)
        Select Case (eDKey)
            Case 371
                eDBEventPropertyChange = True
            Case 370
                eDBEventPropertyChange = True
            Case 360
                eDBEventPropertyChange = True
            Case 1015
                eDBEventPropertyChange = True
            Case 1016
                eDBEventPropertyChange = True
            ' 3005 is the property that ProcLcEvent and the file commands use as the drawing's
            ' modified flag.
            Case 3005                 'Test Drawing is modified or not
                eDBIsDrawingChanged = (PropGetBool(eDBDraw, 3005) <> 0)           'OK
                If (eDBIsDrawingChanged) Then
                    Me.Tag = "*"              'Mark Document As Modified
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles view events. It clears eDBEventPropertyChange, which ProcKeyPressed sets, so the
    ''' flag shows whether a matching key arrived since the last view event.
    ''' </summary>
    Private Sub ProcWndView(ByVal eDEvent As Integer)
        Dim eDLeft As Double, eDBottom As Double, eDWidth As Double, eDHeight As Double
        Dim eDVx As Double, eDVw As Double, eDVh As Double
        Dim eDView As IntPtr
        eDBEventPropertyChange = False

        ' The view handle is read from the event, and all of the view's numbers below are read
        ' from that view rather than from the event.
        eDView = PropGetHandle(eDEvent, 12004)                             'OK
        eDVx = PropGetFloat(eDView, 304)
        eDVw = PropGetFloat(eDView, 306)
        eDVh = PropGetFloat(eDView, 307)
        eDLeft = PropGetFloat(eDView, 312)
        eDBottom = PropGetFloat(eDView, 313)
        eDWidth = PropGetFloat(eDView, 314)
        eDHeight = PropGetFloat(eDView, 315)
        ' The values read from 306 and 307 are replaced by differences of the extents. For
        ' example, left 10 and width value 110 give eDVw 100, and bottom 5 and height value 65
        ' give eDVh 60.
        eDVw = eDWidth - eDLeft
        eDVh = eDHeight - eDBottom
    End Sub

    ''' <summary>
    ''' Publicly callable handler for block-delete events. It stores the deleted block and its name
    ''' in shared fields and then raises eDDeletedBlock.
    ''' </summary>
    Sub eDProcEventBlockDelete(ByVal eDEvent As Integer)
        ' The event's handle is kept apart from the shared eDBWind, so later commands, resize and
        ' teardown still work on the pad's own window.
        Dim eDWind As IntPtr = PropGetHandle(eDEvent, 12004)                ' Window
        ' The shared eDBBlock field is overwritten on each delete event, so it always holds the
        ' most recent block.
        eDBBlock = PropGetHandle(eDEvent, 12007)               ' Block
        ' The name is read before the event is raised, so handlers of eDDeletedBlock can read
        ' eDDeletedBlockName. It must be set first.
        eDDeletedBlockName = PropGetStr(eDBBlock, 5531)   ' BlkName
        RaiseEvent eDDeletedBlock()
    End Sub

#End Region
#Region "File"
    'Import Drawing
    Private Sub eDKmImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmImport.Click
        ' Shared save guard, repeated in New and Open. When Tag is "*" and the user answers Yes,
        ' the save runs; if no path was chosen, the command stops.
        If (Me.Tag = "*") Then                                   'Mark Document As Modified
            If (eDrawingMsgBox(eDrawingErrorMsgHeader(4), "Drawing Is Modified. Save???",
                                MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                                "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing,
                                MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                ' eDKmSave_Click leaves Me.Tag alone, so the caller resets it to "" here; a cancelled
                ' save dialog (no path in eDOpenDlg.Tag) keeps the drawing, its mark and stops here.
                Call eDKmSave_Click(sender, e)
                If (CStr(My.Forms.eDrawing.eDOpenDlg.Tag) = "") Then Exit Sub
                Me.Tag = ""
            End If
        End If

        ' The dialog helper returns "" when cancelled, and the chosen path is then read from
        ' eDOpenDlg.Tag on the main form.
        If (eDrawingOpenSaveDLG("*.dwg", "Open") = "") Then
            Exit Sub
        End If
        ' The modified flag is cleared before the insert. Unlike Open, there is no DrwNew first,
        ' so the file is inserted into the drawing already in the window.
        PropPutBool(eDBDraw, 3005, 0)                                        'Mark Document As Unmodified
        DrwInsert(eDBDraw, CStr(My.Forms.eDrawing.eDOpenDlg.Tag), 0, eDBWind)
        ' After the insert, the drawing handle is re-read from window property 324, so that
        ' eDBDraw and every later call use the drawing the window now shows.
        eDBDraw = PropGetHandle(eDBWind, 324)
    End Sub
    'New Drawing
    Private Sub eDKmNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmNew.Click
        If (Me.Tag = "*") Then                                   'Mark Document As Modified
            If (eDrawingMsgBox(eDrawingErrorMsgHeader(4), "Drawing Is Modified. Save???",
                                MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                                "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing,
                                MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                Call eDKmSave_Click(sender, e)
                If (CStr(My.Forms.eDrawing.eDOpenDlg.Tag) = "") Then Exit Sub
                Me.Tag = ""
            End If
        End If
        ' Reuses the current drawing and window handles and gives the drawing an empty name. The
        ' flag is cleared afterwards, so the reset itself does not count as a change.
        DrwNew(eDBDraw, "", eDBWind)
        PropPutBool(eDBDraw, 3005, 0)                                        'Mark Document As Unmodified
    End Sub
    'Open Drawing
    Private Sub eDKMOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmOpen.Click
        If (Me.Tag = "*") Then                                   'Mark Document As Modified
            If (eDrawingMsgBox(eDrawingErrorMsgHeader(4), "Drawing Is Modified. Save???",
                                MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry",
                                "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing,
                                MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                Call eDKmSave_Click(sender, e)
                If (CStr(My.Forms.eDrawing.eDOpenDlg.Tag) = "") Then Exit Sub
                Me.Tag = ""
            End If
        End If
        ' Open differs from Import only in the DrwNew below, which empties the drawing before the
        ' file is inserted.
        If (eDrawingOpenSaveDLG("*.dwg", "Open") = "") Then
            Exit Sub
        End If
        ' The order matters: reset the drawing, clear the modified flag, insert the file, and then
        ' re-read eDBDraw from the window.
        DrwNew(eDBDraw, "", eDBWind)
        PropPutBool(eDBDraw, 3005, 0)                                        'Mark Document As Unmodified
        DrwInsert(eDBDraw, CStr(My.Forms.eDrawing.eDOpenDlg.Tag), 0, eDBWind)
        ' Same handle refresh as Import: property 324 of the window supplies the drawing now
        ' shown.
        eDBDraw = PropGetHandle(eDBWind, 324)
    End Sub
    'Save the Drawing
    Private Sub eDKmSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eDKmSave.Click
        ' Save always asks for a path, even if the drawing came from a file. A cancelled dialog
        ' saves nothing and leaves eDOpenDlg.Tag empty, which is what the save guards test for.
        If (eDrawingOpenSaveDLG("*.dwg", "Save") = "") Then
            Exit Sub
        End If
        ' Only writes the file; it changes neither Tag nor flag 3005. The callers in New, Open and
        ' Import reset Tag themselves.
        DrwSave(eDBDraw, CStr(My.Forms.eDrawing.eDOpenDlg.Tag), 1, eDBWind)           'Save the drawing to dwg file
    End Sub
    'Print
    Private Sub eDKMPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPrint.Click
        ' Printing, like nearly every command below, is passed to the window as a command number
        ' with parameter 0. The library then runs the command interactively.
        WndExeCommand(eDBWind, 3, 0)
    End Sub
#End Region
#Region "Editing"
    Private Sub eDKMUnDo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmUnDo.Click
        ' Undo and redo are sent as 304 and 305, next to cut, copy and paste at 301 to 303.
        WndExeCommand(eDBWind, 304, 0)
    End Sub
    Private Sub eDKMReDo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmReDo.Click
        WndExeCommand(eDBWind, 305, 0)
    End Sub
    Private Sub eDKMCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmCut.Click
        WndExeCommand(eDBWind, 301, 0)
    End Sub
    Private Sub eDKMCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmCopy.Click
        WndExeCommand(eDBWind, 302, 0)
    End Sub
    Private Sub eDKMPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPaste.Click
        WndExeCommand(eDBWind, 303, 0)
    End Sub
#End Region
#Region "Drawing"
    'Layers
    Private Sub eDKMLayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmLayers.Click
        ' The handlers in this region open drawing-wide tools, all through the 500 range of
        ' command numbers except Options at 104.
        WndExeCommand(eDBWind, 501, 0)
    End Sub
    'Line Types
    Private Sub eDKMLineTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmLineTypes.Click
        WndExeCommand(eDBWind, 505, 0)
    End Sub
    'Colors
    Private Sub eDKmColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmColors.Click
        WndExeCommand(eDBWind, 503, 0)
    End Sub
    'Block
    Private Sub eDKmBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmBlock.Click
        WndExeCommand(eDBWind, 509, 0)
    End Sub
    'Text Style
    Private Sub eDKmTextStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmTextStyle.Click
        WndExeCommand(eDBWind, 507, 0)
    End Sub
    'Point Style
    Private Sub eDKmPointStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPointStyle.Click
        WndExeCommand(eDBWind, 511, 0)
    End Sub
    'Layouts
    Private Sub eDKMLayouts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmLayouts.Click
        WndExeCommand(eDBWind, 516, 0)
    End Sub
    'Images
    Private Sub eDKMImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmImages.Click
        WndExeCommand(eDBWind, 510, 0)
    End Sub
    ''Options
    Private Sub eDKMOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmOptions.Click
        WndExeCommand(eDBWind, 104, 0)
    End Sub
    'Drawing Parameters
    Private Sub eDKmDrgParameter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDrgParameter.Click
        WndExeCommand(eDBWind, 522, 0)
    End Sub
#Region "Drawing View"
    'ReDraw the Drawings..
    Private Sub eDKMReDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmReDraw.Click
        WndRedraw(eDBWind)
    End Sub
    Private Sub eDKMZoomAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomAll.Click
        ' The zoom commands use the 400 range. Pan is sent as 400 and zoom all as 403.
        WndExeCommand(eDBWind, 403, 0)
    End Sub
    Private Sub eDKMZoomPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomPrevious.Click
        WndExeCommand(eDBWind, 405, 0)
    End Sub
    Private Sub eDKMZoomWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomWindow.Click
        ' Zoom window and zoom rectangle both send 421, so the two buttons behave the same.
        WndExeCommand(eDBWind, 421, 0)
    End Sub
    Private Sub eDKMZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomIn.Click
        WndExeCommand(eDBWind, 401, 0)
    End Sub
    Private Sub eDKMZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomOut.Click
        WndExeCommand(eDBWind, 402, 0)
    End Sub
    Private Sub eDKMZoomRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmZoomRectangle.Click
        WndExeCommand(eDBWind, 421, 0)
    End Sub
    Private Sub eDKMPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPan.Click
        WndExeCommand(eDBWind, 400, 0)
    End Sub
#End Region
    Private Sub eDKmPlugIn_Click(sender As Object, e As EventArgs) Handles eDKmPlugIn.Click
        ' The plug-in command is sent as 141, with the same call pattern as the other buttons.
        WndExeCommand(eDBWind, 141, 0)
    End Sub
#End Region
#Region "Dimension"
    Private Sub eDKMDimStyle_Click(sender As Object, e As System.EventArgs) Handles eDKmDimStyle.Click
        ' Dimension style uses 512, from the drawing-tools range; each dimension type below uses a
        ' command in the 221 to 228 range.
        WndExeCommand(eDBWind, 512, 0)
    End Sub
    Private Sub eDKMDimLinear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimLinear.Click
        WndExeCommand(eDBWind, 221, 0)           'NewDimension
    End Sub
    Private Sub eDKMDimAlign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimAlign.Click
        WndExeCommand(eDBWind, 223, 0)     'AlignedDimension
    End Sub
    Private Sub eDKMDimOrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimOrd.Click
        WndExeCommand(eDBWind, 224, 0)       'OrdinateDimension
    End Sub
    Private Sub eDKMDimRad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimRad.Click
        WndExeCommand(eDBWind, 225, 0)    'RadiusDimension
    End Sub
    Private Sub eDKMDimDiameter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimDiameter.Click
        WndExeCommand(eDBWind, 226, 0)  'DiameterDimension
    End Sub
    Private Sub eDKMDimAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimAngle.Click
        WndExeCommand(eDBWind, 227, 0)     'AngularDimension
    End Sub
    Private Sub eDKMDimLeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDimLeader.Click
        WndExeCommand(eDBWind, 228, 0)                          'LeaderDimension
    End Sub
#End Region
#Region "Inquiry"
    Private Sub eDKMDistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmDistance.Click
        ' Distance and area inquiries are sent as 111 and 112.
        WndExeCommand(eDBWind, 111, 0)
    End Sub
    Private Sub eDKMArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmArea.Click
        WndExeCommand(eDBWind, 112, 0)
    End Sub
#End Region
#Region "DRawing Aids"
#Region "Global"
    ''' <summary>
    ''' Toggles the grid property from the button's state as read at click time. When it reads
    ''' Checked, 0 is written; otherwise True is written. eDCreateDRGPAD starts the button Checked
    ''' with 0 written.
    ''' </summary>
    Private Sub eDKMGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMGrid.Click
        If (eDKMGrid.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            PropPutBool(eDBWind, 371, 0)
        Else
            PropPutBool(eDBWind, 371, True)
        End If
    End Sub
    Private Sub eDKMSnap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMSnap.Click
        ' Snap uses property 360 as a Boolean here. The snap menu items below write integer masks
        ' to the same property.
        If (eDKMSnap.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            PropPutBool(eDBWind, 360, 0)
        Else
            PropPutBool(eDBWind, 360, True)
        End If
    End Sub
    Private Sub eDKMOrtho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMOrtho.Click
        ' Ortho writes property 1016, the same property that eDCreateDRGPAD sets to 0 while
        ' checking the ortho button.
        If (eDKMOrtho.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            PropPutBool(eDBWind, 1016, 0)
        Else
            PropPutBool(eDBWind, 1016, True)
        End If
    End Sub
    Private Sub eDKMOsnap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMOsnap.Click
        ' Opens the object-snap menu, whose items each write one mask to property 360.
        eDmObjectSnapCM.Show()
    End Sub
    Private Sub AllPointTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPointTM.Click
        ' 1023 sets all ten bits used by the items below (1 through 512). It matches the startup
        ' value.
        PropPutInt(eDBWind, 360, 1023)
    End Sub
    Private Sub SnapToNodeTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToNodeTM.Click
        ' Each item writes a single bit value, which replaces the whole mask. Choosing node and
        ' then end points leaves only 2, not 3.
        PropPutInt(eDBWind, 360, 1)
    End Sub
    Private Sub SnapToEndPointsTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToEndPointsTM.Click
        PropPutInt(eDBWind, 360, 2)
    End Sub
    Private Sub SnapToMiddlePointTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToMiddlePointTM.Click
        PropPutInt(eDBWind, 360, 4)
    End Sub
    Private Sub SnapToCenterPointTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToCenterPointTM.Click
        PropPutInt(eDBWind, 360, 8)
    End Sub
    Private Sub SnapToNearerTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToNearerTM.Click
        PropPutInt(eDBWind, 360, 16)
    End Sub
    Private Sub SnapToInterSectionTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToInterSectionTM.Click
        PropPutInt(eDBWind, 360, 32)
    End Sub
    Private Sub SnapToPerpendicularTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToPerpendicularTM.Click
        PropPutInt(eDBWind, 360, 64)
    End Sub
    Private Sub SnapToTangentTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToTangentTM.Click
        PropPutInt(eDBWind, 360, 128)
    End Sub
    Private Sub SnapToQuadrantTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToQuadrantTM.Click
        PropPutInt(eDBWind, 360, 256)
    End Sub
    Private Sub SnapToInsertionTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnapToInsertionTM.Click
        PropPutInt(eDBWind, 360, 512)
    End Sub
    Private Sub CancelSnapTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelSnapTM.Click
        ' 0 clears every snap bit.
        PropPutInt(eDBWind, 360, 0)
    End Sub
    Private Sub SettingTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingTM.Click
        ' Snap settings and polar tracking are sent as 102 and 103, next to Options at 104.
        WndExeCommand(eDBWind, 102, 0)
    End Sub

    Private Sub eDKMPolarTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMPolarTrack.Click
        WndExeCommand(eDBWind, 103, 0)
    End Sub
    Private Sub eDKMLWTB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKMLWTB.Click
        ' Writes 1 or 2 to property 3063 of the window, depending on the button's state at click
        ' time.
        If (eDKMLWTB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked) Then
            PropPutInt(eDBWind, 3063, 1)
        Else
            PropPutInt(eDBWind, 3063, 2)

        End If

    End Sub
#End Region
#End Region
#Region "Drawing Object"
    'Line Set
    Private Sub eDKMLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmLine.Click
        ' Line, polyline and polygon are sent as 202, 205 and 207, each with parameter 0.
        WndExeCommand(eDBWind, 202, 0)                          'Line
    End Sub
    Private Sub eDKMXLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmXLine.Click
        ' Sends command 203 twice, first with parameter 5 and then with 3. The Ray button sends
        ' the same command with 4.
        WndExeCommand(eDBWind, 203, 5)                          'XLine
        WndExeCommand(eDBWind, 203, 3)                           'XLine
    End Sub
    Private Sub eDKMRay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmRay.Click
        WndExeCommand(eDBWind, 203, 4)                          'Ray
    End Sub
    Private Sub eDKMPLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPLine.Click
        WndExeCommand(eDBWind, 205, 0)                         'Polyline
    End Sub
    Private Sub eDKMPolygon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPolygon.Click
        WndExeCommand(eDBWind, 207, 0)                       'Polygon
    End Sub
    Private Sub eDKMSPline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmSPline.Click
        ' Property 5301 is written before command 205 starts, so it is in place when the command
        ' runs. Without it, this button would send exactly what eDKMPLine_Click sends.
        PropPutInt(eDBWind, 5301, 99)                    'Set degree of curve
        WndExeCommand(eDBWind, 205, 0)                         'SplineCurve
    End Sub
#End Region
#Region "Drawing Aids"
    'Draw
#Region "Editing"
    Private Sub eDKMErase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmErase.Click
        ' The modify commands in this region use the 300 range. Copy is 306, erase 307, and trim,
        ' extend and offset 321 to 323.
        WndExeCommand(eDBWind, 307, 0)                         'Erase
    End Sub
    Private Sub eDKMMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmMove.Click
        WndExeCommand(eDBWind, 308, 0)                          'Move
    End Sub
    Private Sub eDKMRotate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmRotate.Click
        WndExeCommand(eDBWind, 309, 0)                        'Rotate
    End Sub
    Private Sub eDKMCopyEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmCopyEnter.Click
        WndExeCommand(eDBWind, 306, 0)                         'Copy
    End Sub
    Private Sub eDKMScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmScale.Click
        WndExeCommand(eDBWind, 310, 0)                         'Scale
    End Sub
    Private Sub eDKMMirror_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmMirror.Click
        WndExeCommand(eDBWind, 311, 0)                        'Mirror
    End Sub
    Private Sub eDKMExplode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmExplode.Click
        WndExeCommand(eDBWind, 312, 0)                       'Explode
    End Sub
    Private Sub eDKMTrim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmTrim.Click
        WndExeCommand(eDBWind, 321, 0)                          'Trim
    End Sub
    Private Sub eDKMJoin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmJoin.Click
        WndExeCommand(eDBWind, 314, 0)                          'Join
    End Sub
    Private Sub eDKMExtend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmExtend.Click
        WndExeCommand(eDBWind, 322, 0)                        'Extend
    End Sub
    Private Sub eDKMOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmOffset.Click
        WndExeCommand(eDBWind, 323, 0)                        'Offset
    End Sub
    Private Sub eDKMStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmStretch.Click
        WndExeCommand(eDBWind, 325, 0)                       'Stretch
    End Sub
    Private Sub eDKMBreak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmBreak.Click
        WndExeCommand(eDBWind, 324, 0)                         'Break
    End Sub
    Private Sub eDKMFillet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmFillet.Click
        WndExeCommand(eDBWind, 326, 0)                        'Fillet
    End Sub
#End Region
    Private Sub eDKMCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmCircle.Click
        ' Each shape button opens its context menu; the menu items then choose the construction
        ' mode of a shared command.
        eDmCircleCM.Show()
    End Sub
    Private Sub CenterRadiusTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterRadiusTM.Click
        ' Circle command 209 takes the construction mode as its parameter, 1 to 3.
        WndExeCommand(eDBWind, 209, 1)             'CircleCenterRad
    End Sub
    Private Sub Point2TM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Point2TM.Click
        WndExeCommand(eDBWind, 209, 2)             'CircleByTwoPts
    End Sub
    Private Sub Point3TM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Point3TM.Click
        WndExeCommand(eDBWind, 209, 3)             'CircleByThrPts
    End Sub

    Private Sub eDKMEllipse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmEllipse.Click
        eDmEllipseCM.Show()
    End Sub
    Private Sub CenterTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterTM.Click
        ' Ellipse command 211 is sent with mode 2 here, 1 for axis end, and 3 for the rectangle
        ' item.
        WndExeCommand(eDBWind, 211, 2)
    End Sub
    Private Sub AxisEndTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxisEndTM.Click
        WndExeCommand(eDBWind, 211, 1)
    End Sub
    Private Sub ByRectangleTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByRectangleTM.Click
        WndExeCommand(eDBWind, 211, 3)
    End Sub
    Private Sub eDKMText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmText.Click
        eDmTextCM.Show()
    End Sub
    Private Sub SingleRowTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleRowTM.Click
        ' The three text items send 212, 215 and 214.
        WndExeCommand(eDBWind, 212, 0)
    End Sub
    Private Sub MultiRowTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiRowTM.Click
        WndExeCommand(eDBWind, 215, 0)
    End Sub
    Private Sub ArchedTextTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchedTextTM.Click
        WndExeCommand(eDBWind, 214, 0)
    End Sub
    Private Sub eDKMArc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmArc.Click
        eDmArcCM.Show()
    End Sub
    Private Sub PointArc3TM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointArc3TM.Click
        ' Arc command 210 takes its construction mode as the parameter. The eleven menu items
        ' below cover modes 1 to 11 in order.
        WndExeCommand(eDBWind, 210, 1)
    End Sub
    Private Sub StartCenterEndTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCenterEndTM.Click
        WndExeCommand(eDBWind, 210, 2)
    End Sub
    Private Sub StartCenterAngleTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCenterAngleTM.Click
        WndExeCommand(eDBWind, 210, 3)
    End Sub
    Private Sub StartCenterLengthTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCenterLengthTM.Click
        WndExeCommand(eDBWind, 210, 4)
    End Sub
    Private Sub StartEndAngleTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartEndAngleTM.Click
        WndExeCommand(eDBWind, 210, 5)
    End Sub
    Private Sub StartEndDirectionTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartEndDirectionTM.Click
        WndExeCommand(eDBWind, 210, 6)
    End Sub
    Private Sub StartEndRadiusTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartEndRadiusTM.Click
        WndExeCommand(eDBWind, 210, 7)
    End Sub
    Private Sub CenterStartEndTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterStartEndTM.Click
        WndExeCommand(eDBWind, 210, 8)
    End Sub
    Private Sub CenterStartAngleTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterStartAngleTM.Click
        WndExeCommand(eDBWind, 210, 9)
    End Sub
    Private Sub CenterStartLengthTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterStartLengthTM.Click
        WndExeCommand(eDBWind, 210, 10)
    End Sub
    Private Sub ContinuousTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinuousTM.Click
        WndExeCommand(eDBWind, 210, 11)
    End Sub
    Private Sub eDKMOrderObject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmOrderObject.Click
        eDmOrderObjectCM.Show()
    End Sub
    Private Sub FrontTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrontTM.Click
        ' Draw-order command 316 takes 1 to 4 for front, back, above and under.
        WndExeCommand(eDBWind, 316, 1)
    End Sub
    Private Sub BackTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackTM.Click
        WndExeCommand(eDBWind, 316, 2)
    End Sub
    Private Sub AboveTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboveTM.Click
        WndExeCommand(eDBWind, 316, 3)
    End Sub
    Private Sub UnderTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnderTM.Click
        WndExeCommand(eDBWind, 316, 4)
    End Sub
    Private Sub eDKMRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmRectangle.Click
        eDmRectangleCM.Show()
    End Sub
    Private Sub PointRect2TM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointRect2TM.Click
        ' Rectangle command 208 takes mode 1 to 3.
        WndExeCommand(eDBWind, 208, 1)
    End Sub
    Private Sub PointRect3TM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointRect3TM.Click
        WndExeCommand(eDBWind, 208, 2)
    End Sub
    Private Sub CenterSizeAngleTM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterSizeAngleTM.Click
        WndExeCommand(eDBWind, 208, 3)
    End Sub
    Private Sub eDKMPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmPoint.Click
        ' Point uses 201, just below line at 202.
        WndExeCommand(eDBWind, 201, 0)
    End Sub
    'Draw
    Private Sub eDKMHatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKmHatch.Click
        ' Hatch is sent as 233 with parameter 0.
        WndExeCommand(eDBWind, 233, 0)                          'Hatch
    End Sub

#End Region
End Class

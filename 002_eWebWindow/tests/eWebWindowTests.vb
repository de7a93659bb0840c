Imports System.IO
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Microsoft.Win32
Imports eWebWindow
Imports eWebWindow.eWebBrowser
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class eWebWindowTests
    ''' <summary>
    ''' The list file sits beside the program's assembly, and Start overwrites or deletes it for
    ''' each test.
    ''' </summary>
    Private Shared ReadOnly Dir As String = Path.GetDirectoryName(GetType(eWebWindowF).Assembly.Location)
    Private Shared ReadOnly ListFile As String = Path.Combine(Dir, "eWWebPages.txt")
    Private Const LongSite As String = "http://www.examplecorp.example/home"

    ''' <summary>
    ''' Runs once before any test; the replaced private field changes what My.Application.Info
    ''' reports for the whole run.
    ''' </summary>
    Shared Sub New()
        ' Under the runner's -noappdomain the entry assembly is the runner: point My.Application.Info at the program.
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance).
            SetValue(eWebWindow.My.MyProject.Application, New ApplicationServices.AssemblyInfo(GetType(eWebWindowF).Assembly))
    End Sub

    ' Writes the list file (Nothing deletes it) and shows a new main form.
    Private Shared Function Start(ParamArray lines As String()) As eWebWindowF
        ' Start(Nothing) passes a Nothing array to the ParamArray, which is how a test asks for
        ' the file to be absent; File.Delete does not fail when the file is already missing.
        If lines Is Nothing Then File.Delete(ListFile) Else File.WriteAllLines(ListFile, lines)
        Dim form As New eWebWindowF
        form.Show()
        ' Processes pending window messages so the form has finished showing before the test
        ' inspects it.
        Application.DoEvents()
        Return form
    End Function

    ' Answers the coming modal boxes in turn: each step names the button to click, optionally "text|Button" to type text into the input box first.
    Private Shared Function Answer(ParamArray steps As String()) As List(Of String)
        ' shown gathers the message and details of every box answered, across all steps, in answer
        ' order.
        Dim shown As New List(Of String), queue As New Queue(Of String)(steps)
        Dim eTimer As New Timer With {.Interval = 100}
        AddHandler eTimer.Tick,
            Sub()
                ' Once every step is answered the timer stops itself.
                If queue.Count = 0 Then eTimer.Stop() : Return
                Dim parts = queue.Peek().Split("|"c), button = parts.Last()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim found = box.Controls.Find(button, True)
                    If box.Modal AndAlso found.Length > 0 Then
                        queue.Dequeue()
                        shown.AddRange(box.Controls.Find("eOMessage", True).Concat(box.Controls.Find("eODetails", True)).Select(Function(c) c.Text))
                        ' The input box is expected to hold a control named Input; its text is set
                        ' before the click so the box returns it.
                        If parts.Length > 1 Then box.Controls.Find("Input", True)(0).Text = parts(0)
                        CType(found(0), Button).PerformClick()
                        ' Only one box is answered per tick, so consecutive steps are at least 100
                        ' ms apart.
                        Return
                    End If
                Next
            End Sub
        eTimer.Start()
        Return shown
    End Function

    Private Shared Sub Fire(target As Control, handler As String, args As EventArgs)
        ' Calls a protected Control.On... method by name, raising the event as if the user's input
        ' had arrived.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Private Shared Function Tiles(form As eWebWindowF) As List(Of String)
        ' Each tile becomes "Text;Tag"; a tile with no Tag gives its text and the semicolon alone,
        ' as "eW;" when the list file is missing.
        Return form.eWWebList.Items.Select(Function(i) i.Text & ";" & CStr(i.Tag)).ToList()
    End Function

    Private Shared Function Tile(form As eWebWindowF, text As String) As Control
        ' Single throws unless exactly one tile has that text, so tile texts within a test must be
        ' unique.
        Return form.eWWebList.Controls.Cast(Of Control).Single(Function(c) c.Text = text)
    End Function

    Private Shared Function Browser(page As Telerik.WinControls.UI.RadPageViewPage) As eWebWindowControl
        ' Expects exactly one browser control per tab page.
        Return page.Controls.OfType(Of eWebWindowControl).Single()
    End Function

    ' Stands in for the browser engine's navigation so that the addresses a browser is sent to can be seen.
    Private Class NavigationRecorder
        Inherits RealProxy
        ''' <summary>
        ''' Each string passed to the Navigation object's Go, in call order; only the outer
        ''' recorder's list is read by tests.
        ''' </summary>
        Public ReadOnly Addresses As New List(Of String)
        Private _navigation As Object

        ''' <summary>
        ''' Builds two proxies: this one replaces the browser's private webHost field, and a private
        ''' inner one stands for that host's Navigation property and records into this instance
        ''' through _owner.
        ''' </summary>
        Public Sub New(browser As WebBrowser)
            ' The proxy is created for the field's own type so that its transparent proxy can be
            ' stored in that field.
            MyBase.New(GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance).FieldType)
            Dim hostField = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
            _navigation = New NavigationRecorder(hostField.FieldType.GetProperty("Navigation").PropertyType, Me).GetTransparentProxy()
            hostField.SetValue(browser, GetTransparentProxy())
        End Sub

        ''' <summary>
        ''' Set only on the inner Navigation proxy; it points back to the recorder whose Addresses
        ''' the test reads.
        ''' </summary>
        Private ReadOnly _owner As NavigationRecorder
        Private Sub New(navigationType As Type, owner As NavigationRecorder)
            MyBase.New(navigationType)
            _owner = owner
        End Sub

        ''' <summary>
        ''' Every call through either proxy comes here. get_Navigation returns the inner proxy, Go
        ''' with a string records the address and returns Nothing, and any other method returning a
        ''' value type gets that type's default (0, False) so the caller can unbox it; reference and
        ''' void returns give Nothing.
        ''' </summary>
        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim c = CType(msg, IMethodCallMessage), result As Object = Nothing
            Dim returns = CType(c.MethodBase, MethodInfo).ReturnType
            If c.MethodName = "get_Navigation" Then
                result = _navigation
            ElseIf c.MethodName = "Go" AndAlso TypeOf c.Args(0) Is String Then
                _owner.Addresses.Add(CStr(c.Args(0)))
            ElseIf returns.IsValueType AndAlso returns IsNot GetType(Void) Then
                result = Activator.CreateInstance(returns)
            End If
            ' No out or ref arguments are returned, only the result.
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    <Fact>
    Public Sub StartListsOneTilePerLineOrKeepsTheListWithoutTheFile()
        ' A line "A;B;C" still makes one tile, with text A and tag C: the first and last fields,
        ' the middle one dropped.
        Using form = Start("EXAMPLE CORP;http://www.examplecorp.example", "A;B;C")
            Assert.Equal({"EXAMPLE CORP;http://www.examplecorp.example", "A;C"}, Tiles(form))
        End Using
        ' Queued before Start because the missing-file box is expected to appear while the form is
        ' being shown; the list then holds a single "eW" tile with no address.
        Dim shown = Answer("eOOK")
        Using form = Start(Nothing)
            Assert.Equal("Resource File Is Missing", shown(0))
            Assert.Equal({"eW;"}, Tiles(form))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningASiteAddsASelectedTabWithItsOwnBrowser()
        Using form = Start("EXAMPLE CORP;" & LongSite, "NEWS;http://news.example")
            ' A left double-click on a tile opens its site in a new selected tab, whose search box
            ' is hidden.
            Fire(Tile(form, "EXAMPLE CORP"), "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
            Dim first = form.eWTabControl.SelectedPage
            Assert.Equal("http://www.examplecorp.ex...", first.Text)
            Assert.False(Browser(first).eWGoogleSearch.Visible)

            ' A right-click on a tile then the Open item does the same; three pages means the home
            ' tab plus two site tabs, each with its own browser.
            Fire(Tile(form, "NEWS"), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            form.eWOpenCM.PerformClick()
            Dim second = form.eWTabControl.SelectedPage
            Assert.Equal("http://news.example...", second.Text)
            Assert.NotSame(Browser(first), Browser(second))
            Assert.Equal(3, form.eWTabControl.Pages.Count())
        End Using
    End Sub

    <Fact>
    Public Sub NewPageFocusesItsSearchBoxWhichNavigatesItsBrowser()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            ' The tab strip's new-item button adds a "New Page" tab with its search box focused.
            CType(form.eWTabControl.Controls.Find("NewItemButton", True)(0), Button).PerformClick()
            Dim page = form.eWTabControl.SelectedPage, tab = Browser(page)
            Assert.Equal("New Page", page.Text)
            Assert.True(tab.eWGoogleSearch.Focused)
            ' Installed after the page exists so only the search's navigation is recorded;
            ' EscapeDataString turns the space in "mono forms" into %20.
            Dim recorder As New NavigationRecorder(tab.eWebWindow)
            tab.eWGoogleSearch.Text = "mono forms"
            Fire(tab.eWGoogleSearch, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"https://www.google.com/search?q=mono%20forms"}, recorder.Addresses)
        End Using
    End Sub

    <Fact>
    Public Sub AnOpenedSiteShowsItsFaviconOnItsTab()
        ' A site on this machine whose /favicon.ico is a 16x16 picture.
        Dim icon As New MemoryStream
        ' A blank 16x16 PNG serves as the favicon bytes.
        Using bmp As New Drawing.Bitmap(16, 16)
            bmp.Save(icon, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' A random port from 20000 to 39999, since Random.Next excludes its upper bound.
        Dim listener As New Net.HttpListener, site = "http://127.0.0.1:" & New Random().Next(20000, 40000)
        listener.Prefixes.Add(site & "/")
        listener.Start()
        ' Answers every request, whatever its path, with the same picture. The loop ends when
        ' listener.Close makes GetContext throw, which the empty Catch absorbs; IsBackground keeps
        ' the thread from holding the process open.
        Dim server As New Threading.Thread(
            Sub()
                Try
                    Do
                        Dim context = listener.GetContext()
                        context.Response.OutputStream.Write(icon.ToArray(), 0, CInt(icon.Length))
                        context.Response.Close()
                    Loop
                Catch ex As Exception
                End Try
            End Sub) With {.IsBackground = True}
        server.Start()
        Try
            Using form = Start("LOCAL;" & site)
                form.eWOpenWebSite(site)
                ' The opened site's tab image is expected to be the served 16-pixel-wide icon.
                Assert.Equal(16, form.eWTabControl.SelectedPage.Image.Width)
            End Using
        Finally
            ' Closes the listener, and so ends the server thread, even when the assertion fails.
            listener.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TabsCloseExceptTheHomeTab()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            form.eWOpenWebSite(LongSite)
            Dim closeButtons = form.eWTabControl.Controls.Find("CloseButton", True)
            ' closeButtons(1) is expected to close the site tab; closeButtons(0), the home tab's,
            ' only brings a refusal box and leaves the home page.
            CType(closeButtons(1), Button).PerformClick()
            Assert.Equal({form.eWHomePage}, form.eWTabControl.Pages)
            Dim shown = Answer("eOOK")
            CType(closeButtons(0), Button).PerformClick()
            Assert.Equal("Home Page Can't Be Closed !!!", shown(0))
            Assert.Equal({form.eWHomePage}, form.eWTabControl.Pages)
        End Using
    End Sub

    <Fact>
    Public Sub AddListTakesNameAndAddressFromTheInputBox()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            ' Three adds: a valid "name;address" is appended, text with no semicolon brings a
            ' warning box whose message is shown(0) and adds nothing, and Cancel adds nothing
            ' either.
            Answer("NEW SITE;http://new.example|OK")
            form.eWListAddCM.PerformClick()
            Dim shown = Answer("no separator|OK", "eOOK")
            form.eWListAddCM.PerformClick()
            Answer("IGNORED;http://x.example|Cancel")
            form.eWListAddCM.PerformClick()
            Assert.Equal("Enter Web Page Details as per Sample Below:", shown(0))
            Assert.Equal({"EXAMPLE CORP;" & LongSite, "NEW SITE;http://new.example"}, Tiles(form))
        End Using
    End Sub

    <Fact>
    Public Sub SaveListWritesEveryTileAfterYesOnly()
        Using form = Start("EXAMPLE CORP;" & LongSite, "NEWS;http://news.example")
            ' The file is changed after Start so that answering No can be seen to leave the disk
            ' untouched.
            File.WriteAllText(ListFile, "OTHER;http://other.example")
            Answer("eONo")
            form.eWListSaveCM.PerformClick()
            Assert.Equal("OTHER;http://other.example", File.ReadAllText(ListFile))
            ' shown(0) and shown(1) are the Yes/No question's message and details, so the OK box's
            ' message lands at index 2.
            Dim shown = Answer("eOYes", "eOOK")
            form.eWListSaveCM.PerformClick()
            Assert.Equal({"EXAMPLE CORP;" & LongSite, "NEWS;http://news.example"}, File.ReadAllLines(ListFile))
            Assert.Equal("Data Saved", shown(2))
        End Using
    End Sub

    <Fact>
    Public Sub ReloadListReadsTheFileAgain()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            ' Rewriting the file after Start shows Reload reads the file again rather than reusing
            ' the first list.
            File.WriteAllLines(ListFile, {"ONE;http://one.example", "TWO;http://two.example"})
            Dim shown = Answer("eOOK")
            form.eWListReloadCM.PerformClick()
            Assert.Equal({"ONE;http://one.example", "TWO;http://two.example"}, Tiles(form))
            Assert.Equal("List Reloaded", shown(0))
        End Using
    End Sub

    <Fact>
    Public Sub OpenInNewWindowOpensTheBrowsersAddressInAnotherTab()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            form.eWOpenWebSite(LongSite)
            Dim menuItem = Browser(form.eWTabControl.SelectedPage).eWOpenInNewWindowCM
            menuItem.Tag = "http://other.example/"
            ' The Tag set here is the address the menu item opens, as the browser's context menu
            ' would set it on opening.
            menuItem.PerformClick()
            Assert.Equal("http://other.example/...", form.eWTabControl.SelectedPage.Text)
            Assert.Equal(3, form.eWTabControl.Pages.Count())
        End Using
    End Sub

    <Fact>
    Public Sub StartWritesTheBrowserEmulationForTheInstalledBrowser()
        Dim valueName = Process.GetCurrentProcess().ProcessName & ".exe"
        ' The value for this process is deleted first, so any value found afterwards was written
        ' by Start.
        Using key = Registry.CurrentUser.CreateSubKey(eWebWindowRegistryUpdate.BrowserEmulationKey)
            key.DeleteValue(valueName, False)
        End Using
        Using form = Start("EXAMPLE CORP;" & LongSite)
        End Using
        ' Mono's WebBrowser reports version 4, below 8: the IE7 emulation.
        Assert.True(New WebBrowser().Version.Major < 8)
        Using key = Registry.CurrentUser.OpenSubKey(eWebWindowRegistryUpdate.BrowserEmulationKey)
            ' The browser's major version below 8 is expected to give 7000.
            Assert.Equal(7000, key.GetValue(valueName))
        End Using
    End Sub

    <Fact>
    Public Sub HelpButtonShowsAboutAndLeavesTheWindowEnabled()
        Using form = Start("EXAMPLE CORP;" & LongSite)
            Dim aboutShown As Boolean, enabledWhileShown As Boolean = True
            Dim eTimer As New Timer With {.Interval = 300}
            AddHandler eTimer.Tick,
                Sub()
                    Dim about = Application.OpenForms.OfType(Of dalsaTra.dalsaTraAbout).FirstOrDefault()
                    If about Is Nothing Then Return
                    eTimer.Stop()
                    aboutShown = True
                    enabledWhileShown = form.Enabled
                    ' Setting DialogResult on a modal form closes it and lets the help button's
                    ' call return.
                    about.DialogResult = DialogResult.Cancel
                End Sub
            eTimer.Start()
            ' The About dialog is modal to the main form, so the form is disabled while it is
            ' shown and enabled again afterwards.
            form.FormElement.TitleBar.HelpButton.PerformClick()
            Assert.True(aboutShown)
            Assert.False(enabledWhileShown)
            Assert.True(form.Enabled)
        End Using
    End Sub
End Class

' A full-screen, tabbed web window. On load it fills a tile list of sites from eWWebPages.txt, a
' file of "Name;Address" lines next to the executable. Each site, or a blank page, opens in a new
' tab holding an eWebWindowControl. When a site is opened from the context menu, its favicon is
' fetched over HTTP and cached as "<Name>.ico" in the same folder, and later reads of the list use
' that cached icon as the tile image. Tiles can be added, reloaded from the file or written back
' to it, and these string helpers do the Name/Address split.
Imports System.ComponentModel
Imports Telerik.WinControls
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Enumerations
Imports ComponentFactory.Krypton.Toolkit

Public Class eWebWindowF
    Private Sub eWebWindowF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is 10 pixels smaller than the primary screen each way and centred on it. For
        ' example, a 1920x1080 screen gives a 1910x1070 form at (5,5).
        Width = Screen.PrimaryScreen.Bounds.Width - 10
        Height = Screen.PrimaryScreen.Bounds.Height - 10
        StartPosition = FormStartPosition.Manual
        Location = New Point((Screen.PrimaryScreen.Bounds.Width - Width) / 2, (Screen.PrimaryScreen.Bounds.Height - Height) / 2)

        ' Emulation is set under both the machine-wide and the per-user registry roots before any
        ' tab is opened through eWOpenWebSite.
        eWebWindowRegistryUpdate.SetLatestBrowserEmulation(eWebWindowRegistryUpdate.RegistryRoot.HKEY_LOCAL_MACHINE)
        eWebWindowRegistryUpdate.SetLatestBrowserEmulation(eWebWindowRegistryUpdate.RegistryRoot.HKEY_CURRENT_USER)

        With eWWebList
            ' Tiles are a tenth of the list's width wide and 100 high, so a 1000-pixel list gives
            ' 100x100 tiles.
            .ItemSize = New Size(Math.Floor(eWWebList.Width / 10), 100)

            ' The list must be read after ItemSize is set, and a missing file leaves it empty.
            eWReadFile()

            FormElement.TitleBar.HelpButton.Visibility = Telerik.WinControls.ElementVisibility.Visible
            FormElement.TitleBar.HelpButton.Alignment = ContentAlignment.MiddleCenter
            FormElement.TitleBar.HelpButton.Image = eOImage.Images(0)

            ' Message boxes take this form's theme.
            RadMessageBox.SetThemeName(Me.ThemeName)
            RadMessageBox.Instance.MinimumSize = New Size(100, 100)
        End With
    End Sub
    Private Sub MyBase_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' The About dialog is shown modally, and the form is re-enabled after it closes.
        Dim eOAboutForm As New dalsaTra.dalsaTraAbout
        eOAboutForm.ShowDialog(Me)
        Me.Enabled = True
    End Sub
    Private Sub eWTabControl_PageRemoving(sender As Object, e As RadPageViewCancelEventArgs) Handles eWTabControl.PageRemoving
        ' The home tab is recognised by its Name, and its removal is cancelled.
        If e.Page.Name = "eWHomePage" Then
            e.Cancel = True
            dalsaTra.dalsaTraGlobal.eOMsgBoxOk("Home Page Can't Be Closed !!!", MessageBoxIcon.Information, "All Windows Can Be Closed Except Home Page")
        End If
    End Sub
    Private Sub eWTabControl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles eWTabControl.KeyPress
        ' Ctrl+W comes as the one character 23.
        If Asc(e.KeyChar) = 23 Then
            MsgBox("w")
        End If
    End Sub
    Private Sub eWAddTabPage_Click(sender As Object, e As EventArgs) Handles eWAddTabPage.Click
        eWOpenWebSite("FreshPage")
    End Sub
    Private Sub eWTabControl_NewPageRequested(sender As Object, e As EventArgs) Handles eWTabControl.NewPageRequested
        eWOpenWebSite("FreshPage")
    End Sub
    ''' <summary>
    ''' The site is opened first, then its favicon is cached under the tile's Text, but only if no
    ''' icon file by that name exists yet.
    ''' </summary>
    Private Sub eWOpenCM_Click(sender As Object, e As EventArgs) Handles eWOpenCM.Click
        If eWWebList.SelectedItem Is Nothing OrElse eWWebList.SelectedItem.Tag Is Nothing Then
            Exit Sub
        End If

        eWOpenWebSite(eWWebList.SelectedItem.Tag)

        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & eWWebList.SelectedItem.Text & ".ico") Then
            Dim eWicon As Icon = eWFavicon(eWWebList.SelectedItem.Tag)
            If eWicon IsNot Nothing Then
                ' OpenOrCreate writes into a new file here, since the existence check above has
                ' just failed.
                Dim eWFileStream As New IO.FileStream(My.Application.Info.DirectoryPath & "\" & eWWebList.SelectedItem.Text & ".ico",
                                                      IO.FileMode.OpenOrCreate)
                eWicon.Save(eWFileStream)
                eWFileStream.Close()
                eWicon.Dispose()
            End If
        End If
    End Sub
    Private Sub eWWebList_ItemMouseDoubleClick(sender As Object, e As ListViewItemEventArgs) Handles eWWebList.ItemMouseDoubleClick
        If e.Item.Tag Is Nothing Then
            Exit Sub
        End If

        eWOpenWebSite(e.Item.Tag)
    End Sub
    ''' <summary>
    ''' "FreshPage" is a sentinel for a blank tab, and any other string is treated as an address to
    ''' navigate to.
    ''' </summary>
    Public Sub eWOpenWebSite(ByVal eWString As String)
        Dim eWWebWindowControl As New eWebWindow.eWebBrowser.eWebWindowControl
        Dim eWPageVPage As New RadPageViewPage
        ' The Parent is replaced when the control is added to the new page's Controls below.
        eWWebWindowControl.Parent = eWTabControl.Pages.Last
        eWWebWindowControl.Visible = True

        ' "Open In New Window"
        AddHandler eWWebWindowControl.eWOpenInNewWindowCM.Click, AddressOf eWOpenInNewWindow

        eWPageVPage.Controls.Add(eWWebWindowControl)
        eWPageVPage.ItemSize = New Size(150, 30)
        eWWebWindowControl.Dock = DockStyle.Fill

        ' The page must be in the tab control before it is selected, and it becomes the last page
        ' for the next call.
        eWTabControl.Pages.Add(eWPageVPage)
        eWTabControl.SelectedPage = eWPageVPage

        If eWString = "FreshPage" Then
            eWPageVPage.Text = "New Page"
            eWPageVPage.Image = eWHomePage.Image
            eWWebWindowControl.eWGoogleSearch.SelectAll()
            eWWebWindowControl.eWGoogleSearch.Focus()
        Else
            eWWebWindowControl.eWGoogleSearch.Visible = False
            eWWebWindowControl.eWebWindow.Navigate(eWString)
            ' The title is the first 25 characters of the address plus "...". A 30-character
            ' address keeps 25 characters.
            eWPageVPage.Text = eWTruncateString(eWString, 25) & "..."
            If eWFavicon(eWString) IsNot Nothing Then
                eWPageVPage.Image = eWFavicon(eWString).ToBitmap
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns Nothing on any failure, such as a network error, a missing file or data that is not
    ''' an image, so callers must check for it.
    ''' </summary>
    Private Function eWFavicon(ByVal eWString As String) As Icon
        Try
            ' The favicon is requested by appending "/favicon.ico" to the whole string passed in; an
            ' address without a scheme, as in the list's sample, is taken as http.
            If Not eWString.Contains("://") Then eWString = "http://" & eWString
            Dim eWRequest As Net.WebRequest = Net.WebRequest.Create(eWString & "/favicon.ico")
            ' The response, with its stream and connection, and the bitmap are released on return.
            Using eWresponse As Net.WebResponse = eWRequest.GetResponse()
                Dim eWStream As IO.Stream = eWresponse.GetResponseStream()
                Using eWfaviconBitmap As New Bitmap(Image.FromStream(eWStream))
                    ' The icon is built from a GDI icon handle created from the bitmap.
                    Return Icon.FromHandle(eWfaviconBitmap.GetHicon())
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Sub eWOpenInNewWindow(ByVal sender As Object, ByVal e As EventArgs)
        ' Tag is read late-bound from the sender.
        eWOpenWebSite(sender.tag)
    End Sub
    Private Sub eWListReloadCM_Click(sender As Object, e As EventArgs) Handles eWListReloadCM.Click
        eWReadFile()
        dalsaTra.dalsaTraGlobal.eOMsgBoxOk("List Reloaded", MessageBoxIcon.Information, "")
    End Sub
    ''' <summary>
    ''' The file is checked before Clear, so a missing file keeps the current tiles.
    ''' </summary>
    Private Sub eWReadFile()
        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\eWWebPages.txt") Then
            dalsaTra.dalsaTraGlobal.eOMsgBoxOk("Resource File Is Missing", MessageBoxIcon.Error, "")
            Exit Sub
        End If

        Dim eWFileStream As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\eWWebPages.txt")
        eWWebList.Items.Clear()

        While Not eWFileStream.EndOfStream
            Dim eWLineText As String = eWFileStream.ReadLine()
            ' Guards against ReadLine returning Nothing at the end of the stream.
            If eWLineText Is Nothing Then
                Exit While
            End If
            Dim eWListItem As New ListViewDataItem
            ' A line without ";" gives an empty Text and an empty Tag, and that empty Tag still
            ' passes the Is Nothing checks in the open handlers.
            eWListItem.Text = eWBeforeString(eWLineText, ";")
            eWListItem.Tag = eWAfterString(eWLineText, ";")
            eWListItem.TextImageRelation = TextImageRelation.ImageAboveText
            eWListItem.ImageAlignment = ContentAlignment.MiddleCenter
            eWListItem.TextAlignment = ContentAlignment.BottomCenter
            ' Lines whose Name has no cached .ico use the 48-pixel resource icon instead.
            If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & eWListItem.Text & ".ico") Then
                eWListItem.Image = My.Resources.eWebWindow48.ToBitmap
            Else
                eWListItem.Image = Image.FromFile(My.Application.Info.DirectoryPath & "\" & eWListItem.Text & ".ico")
            End If

            eWWebList.Items.Add(eWListItem)
        End While

        eWFileStream.Close()
    End Sub
    Private Sub eWListSaveCM_Click(sender As Object, e As EventArgs) Handles eWListSaveCM.Click
        ' Answering No leaves the file untouched.
        If dalsaTra.dalsaTraGlobal.eOMsgBoxYesNo("Save Data?", MessageBoxIcon.Question, "") = Windows.Forms.DialogResult.No Then Exit Sub

        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\eWWebPages.txt") Then
            dalsaTra.dalsaTraGlobal.eOMsgBoxOk("Resource File Is Missing", MessageBoxIcon.Error, "")
            Exit Sub
        End If

        ' StreamWriter replaces the file's contents, writing each tile back as "Text;Tag", which
        ' is the format eWReadFile parses.
        Dim eWFileStream As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\eWWebPages.txt")
        For Each eWListItem As ListViewDataItem In eWWebList.Items
            eWFileStream.Write(eWListItem.Text & ";" & eWListItem.Tag & vbNewLine)
        Next
        eWFileStream.Close()

        dalsaTra.dalsaTraGlobal.eOMsgBoxOk("Data Saved", MessageBoxIcon.Information, "")
    End Sub
    Private Sub eWListAddCM_Click(sender As Object, e As EventArgs) Handles eWListAddCM.Click
        Dim eWUserInput As String = KryptonInputBox.Show("WebSite:" & vbNewLine & "EXAMPLE CORP;www.examplecorp.example", "eWebWindow", "www.examplecorp.example")
        ' In Visual Basic a string compared with Nothing also matches "", so both Cancel and empty
        ' input end here.
        If eWUserInput = Nothing Then Exit Sub

        If Not eWUserInput.Contains(";") Then
            dalsaTra.dalsaTraGlobal.eOMsgBoxOk("Enter Web Page Details as per Sample Below:", MessageBoxIcon.Error, "EXAMPLE CORP;www.examplecorp.example")
            Exit Sub
        End If

        Dim eWListItem As New ListViewDataItem
        eWListItem.Text = eWBeforeString(eWUserInput, ";")
        eWListItem.Tag = eWAfterString(eWUserInput, ";")
        eWListItem.TextImageRelation = TextImageRelation.ImageAboveText
        eWListItem.ImageAlignment = ContentAlignment.MiddleCenter
        eWListItem.TextAlignment = ContentAlignment.BottomCenter
        ' New tiles use the 24-pixel resource icon and stay in memory only until the list is
        ' saved.
        eWListItem.Image = My.Resources.eWebWindow24.ToBitmap
        eWWebList.Items.Add(eWListItem)


    End Sub
#Region "StringModule"
    ''' <summary>
    ''' Returns the zero-based index of the nth occurrence of the character, or -1. For example,
    ''' "a;b;c" with ';' and 2 gives 3, and an order of 0 or less never matches.
    ''' </summary>
    Private Function eWGetNthIndexOfString(ByVal eWString As String, ByVal eWCharacter As Char, ByVal eWNthOrder As Integer) As Integer
        Dim eWNOfNthCharacter As Integer = 0
        Dim i As Integer
        For i = 0 To eWString.Length - 1
            If eWString.Chars(i).Equals(eWCharacter) Then
                eWNOfNthCharacter += 1
                If eWNOfNthCharacter = eWNthOrder Then
                    Return i
                End If
            End If
        Next
        Return -1
    End Function
    Function eWBeforeString(ByVal eWString As String, ByVal eWFindCharacter As String) As String
        Dim i As Integer
        i = eWString.IndexOf(eWFindCharacter)
        If i = -1 Then
            Return ""
        Else
            Return eWString.Substring(0, i)
        End If
    End Function
    ''' <summary>
    ''' Splits at the last occurrence, so "a;b;c" gives "c" and drops the middle part. A trailing
    ''' ";" or no match gives "".
    ''' </summary>
    Function eWAfterString(ByVal eWString As String, ByVal eWFindCharacter As String) As String
        Dim i As Integer
        Dim eWPos As Integer
        i = eWString.LastIndexOf(eWFindCharacter)
        If i = -1 Then
            Return ""
        Else
            eWPos = i + eWFindCharacter.Length
            If eWPos >= eWString.Length Then
                Return ""
            Else
                Return eWString.Substring(eWPos)
            End If
        End If
    End Function
    ''' <summary>
    ''' Strings at or under the length are returned whole, and longer ones are cut to exactly that
    ''' many characters.
    ''' </summary>
    Function eWTruncateString(ByVal eWString As String, ByVal eWLength As Integer)
        If eWString.Length <= eWLength Then Return eWString
        Return eWString.Substring(0, eWLength)
    End Function
#End Region

End Class

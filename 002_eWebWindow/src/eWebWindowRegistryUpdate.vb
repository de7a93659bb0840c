' Writes per-executable Internet Explorer feature-control values to the registry, so the
' WebBrowser control hosted by this process picks a document mode and an ActiveX object-caching
' setting. SetLatestBrowserEmulation maps the installed browser's major version to an emulation
' value and passes it to SetBrowserEmulation. SetActiveXObjectCaching stores its flag in the same
' way. RegistryRoot limits callers to the local-machine or current-user hive.
Imports Microsoft.Win32

Public NotInheritable Class eWebWindowRegistryUpdate
    Public Const InternetExplorerRootKey = "Software\Microsoft\Internet Explorer"

    Public Const BrowserEmulationKey = InternetExplorerRootKey & "\MAIN" & "\FeatureControl" & "\FEATURE_BROWSER_EMULATION"
    Public Const ActiveXObjectCachingKey = InternetExplorerRootKey & "\MAIN" & "\FeatureControl" & "\FEATURE_OBJECT_CACHING"
    ' Needs to be initialized or WebBrowser.Version is null
    Private Shared ReadOnly WebBrowserInstance As New WebBrowser()

    ''' <summary>
    ''' Only shared members exist, so the class cannot be instantiated.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Shared Sub SetLatestBrowserEmulation(Root As RegistryRoot)

        ' Pick the emulation matching the installed browser version
        Dim Emulation = BrowserEmulation.IE7

        ' A version 10.x picks IE10Standards (10001), and 11 or higher picks IE11Edge. Anything
        ' below 8 keeps the IE7 default.
        Select Case WebBrowserInstance.Version.Major
            Case Is >= 11
                Emulation = BrowserEmulation.IE11Edge
            Case 10
                Emulation = BrowserEmulation.IE10Standards
            Case 9
                Emulation = BrowserEmulation.IE9Standards
            Case 8
                Emulation = BrowserEmulation.IE8Standards
        End Select

        SetBrowserEmulation(Root, Emulation)
    End Sub
    ''' <summary>
    ''' Each member's numeric value is the DWORD written to the registry as is.
    ''' </summary>
    Public Enum BrowserEmulation
        IE7 = 7000
        IE8 = 8000
        IE8Standards = 8888
        IE9 = 9000
        IE9Standards = 9999
        IE10 = 10000
        IE10Standards = 10001
        IE11 = 11000
        IE11Edge = 11001
    End Enum
    Public Shared Sub SetBrowserEmulation(Root As RegistryRoot, Emulation As BrowserEmulation)
        Using Key = Root.Root
            ' The key is opened writable, and created with a read-write subtree if it is missing.
            Dim KeyEmulation = Key.OpenSubKey(BrowserEmulationKey, True)
            If KeyEmulation Is Nothing Then
                KeyEmulation = Key.CreateSubKey(BrowserEmulationKey, RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            Using KeyEmulation
                ' The value name is the running executable, so process "MyApp" gets "MyApp.exe" =
                ' 11001 for IE11Edge.
                KeyEmulation.SetValue(Process.GetCurrentProcess().ProcessName & ".exe", CInt(Emulation), RegistryValueKind.DWord)
            End Using
        End Using
    End Sub

    Public Shared Sub SetActiveXObjectCaching(Root As RegistryRoot, Enabled As Boolean)
        Using Key = Root.Root
            Dim KeyCaching = Key.OpenSubKey(ActiveXObjectCachingKey, True)
            If KeyCaching Is Nothing Then
                KeyCaching = Key.CreateSubKey(ActiveXObjectCachingKey, RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            Using KeyCaching
                ' Caching is stored as DWORD 1 when enabled and 0 otherwise, under the same
                ' executable-name value.
                KeyCaching.SetValue(Process.GetCurrentProcess().ProcessName & ".exe", If(Enabled, 1, 0), RegistryValueKind.DWord)
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' The private constructor means the two shared properties are the only way to get an instance.
    ''' Each access returns a new wrapper.
    ''' </summary>
    Public NotInheritable Class RegistryRoot
        Public ReadOnly Property Root As Microsoft.Win32.RegistryKey

        Public Shared ReadOnly Property HKEY_LOCAL_MACHINE As RegistryRoot
            Get
                Return New RegistryRoot(Microsoft.Win32.Registry.LocalMachine)
            End Get
        End Property

        Public Shared ReadOnly Property HKEY_CURRENT_USER As RegistryRoot
            Get
                Return New RegistryRoot(Microsoft.Win32.Registry.CurrentUser)
            End Get

        End Property
        Private Sub New(ByVal Root As Microsoft.Win32.RegistryKey)
            _Root = Root
        End Sub
    End Class
End Class

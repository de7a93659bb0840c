Namespace My
    ''' <summary>My.Settings: the project's settings (MySettings.Designer.vb) under their usual name.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.eDrawing.My.MySettings
            Get
                Return Global.eDrawing.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

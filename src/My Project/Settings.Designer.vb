Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' The game folder chosen with Pfad Ändern; Mod_Studio_Load reads it at the next start.
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property lspath() As String
            Get
                Return CType(Me("lspath"), String)
            End Get
            Set(value As String)
                Me("lspath") = value
            End Set
        End Property

        ' The JSON that GetJson parses when a download fails.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("{}")>
        Public ReadOnly Property json_error() As String
            Get
                Return CType(Me("json_error"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ModStudio17.My.MySettings
            Get
                Return Global.ModStudio17.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

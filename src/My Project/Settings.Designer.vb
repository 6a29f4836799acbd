Namespace My

    'The program's settings; their values stand in App.config (WebFormFiller.exe.config).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.search.example/")>
        Public Property HomePage() As String
            Get
                Return CType(Me("HomePage"), String)
            End Get
            Set(value As String)
                Me("HomePage") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WebFormFiller.My.MySettings
            Get
                Return Global.WebFormFiller.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

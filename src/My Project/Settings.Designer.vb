Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Host=localhost;Database=rubrica;Username=rubrica;Password=rubrica")> _
        Public ReadOnly Property RubricaLannobexConnectionString() As String
            Get
                Return CType(Me("RubricaLannobexConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Rubrica.My.MySettings
            Get
                Return Global.Rubrica.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

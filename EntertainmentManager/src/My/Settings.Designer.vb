Namespace My

    ''' <summary>
    ''' The program's settings: constrMovieMgr, the connection string of App.config (the SQL Server
    ''' stand-in on 127.0.0.1).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14330;Initial Catalog=EntertainmentManager;User ID=sa;Password=sa")> _
        Public ReadOnly Property constrMovieMgr() As String
            Get
                Return CType(Me("constrMovieMgr"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.EntertainmentManager.My.MySettings
            Get
                Return Global.EntertainmentManager.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

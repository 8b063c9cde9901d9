Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' The program's database: the SQLite file beside the program. A test points this at its
        ' own copy.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|WelriDexFavorite.db")>
        Public ReadOnly Property WelriDexFavoriteConnectionString() As String
            Get
                Return CType(Me("WelriDexFavoriteConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.BraviNo.My.MySettings
            Get
                Return Global.BraviNo.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace

Namespace My

    ''' <summary>
    ''' The program's settings. AgreedEULA is kept per user; the two addresses are set for the
    ''' application in PrinoVex.exe.config.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AgreedEULA() As Boolean
            Get
                Return CType(Me("AgreedEULA"), Boolean)
            End Get
            Set
                Me("AgreedEULA") = Value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://steamcdn-a.akamaihd.net/client/installer/steamcmd.zip")>
        Public ReadOnly Property SteamCMDDownloadUrl() As String
            Get
                Return CType(Me("SteamCMDDownloadUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://steamcommunity.com/games/")>
        Public ReadOnly Property NewsFeedUrl() As String
            Get
                Return CType(Me("NewsFeedUrl"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.PrinoVex.My.MySettings
            Get
                Return Global.PrinoVex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

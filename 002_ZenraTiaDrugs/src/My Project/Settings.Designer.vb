Namespace My

    ''' <summary>
    ''' The program's settings (My Project\Settings.settings): the connection string, and the
    ''' user's date, user ID and centre name that the start fills in.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=Dandanpezeshki;User ID=sa;Password=sa")>
        Public ReadOnly Property DandanpezeshkiConnectionString() As String
            Get
                Return CType(Me("DandanpezeshkiConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DateNow() As String
            Get
                Return CType(Me("DateNow"), String)
            End Get
            Set(value As String)
                Me("DateNow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property ActiveUserID() As Integer
            Get
                Return CType(Me("ActiveUserID"), Integer)
            End Get
            Set(value As Integer)
                Me("ActiveUserID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property MarkazName() As String
            Get
                Return CType(Me("MarkazName"), String)
            End Get
            Set(value As String)
                Me("MarkazName") = value
            End Set
        End Property
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.ZenraTiaDrugs.My.MySettings
            Get
                Return Global.ZenraTiaDrugs.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

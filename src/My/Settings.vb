Namespace My

    ''' <summary>
    ''' The program's settings: the licence values are kept per user, the account store's
    ''' connection string comes from app.config.
    ''' </summary>
    Friend Class Settings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings()), Settings)

        Public Shared ReadOnly Property [Default]() As Settings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FullVersion() As String
            Get
                Return CType(Me("FullVersion"), String)
            End Get
            Set(value As String)
                Me("FullVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property lickey() As String
            Get
                Return CType(Me("lickey"), String)
            End Get
            Set(value As String)
                Me("lickey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property mainllkey() As String
            Get
                Return CType(Me("mainllkey"), String)
            End Get
            Set(value As String)
                Me("mainllkey") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\AccountStore.accdb")>
        Public ReadOnly Property AccountStoreConnectionString() As String
            Get
                Return CType(Me("AccountStoreConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

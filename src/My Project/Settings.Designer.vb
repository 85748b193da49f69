Namespace My

    ''' <summary>
    ''' The program's settings: the connection string the typed table adapters open (App.config,
    ''' connectionStrings "SyteLio.My.MySettings.sytelioConnectionString").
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
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=DBLOCAL;User ID=sa")>
        Public ReadOnly Property sytelioConnectionString() As String
            Get
                Return CType(Me("sytelioConnectionString"), String)
            End Get
        End Property

    End Class

End Namespace

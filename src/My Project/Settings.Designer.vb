Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost,14330;Initial Catalog=人事システム;User ID=jinji;Password=jinji;Encrypt=False")> _
        Public ReadOnly Property _VisualBasic人事システム_SQLConnectionString() As String
            Get
                Return CType(Me("_VisualBasic人事システム_SQLConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_ADMIN_PASSWORD")> _
        Public ReadOnly Property 銀行データ削除パスワード() As String
            Get
                Return CType(Me("銀行データ削除パスワード"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.VisualBasic人事システム.My.MySettings
            Get
                Return Global.VisualBasic人事システム.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("8.8.8.8")>
        Public Property TargetIP0() As String
            Get
                Return CType(Me("TargetIP0"), String)
            End Get
            Set(value As String)
                Me("TargetIP0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("Google")>
        Public Property TargetName0() As String
            Get
                Return CType(Me("TargetName0"), String)
            End Get
            Set(value As String)
                Me("TargetName0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("4.2.2.2")>
        Public Property TargetIP1() As String
            Get
                Return CType(Me("TargetIP1"), String)
            End Get
            Set(value As String)
                Me("TargetIP1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("Level 3")>
        Public Property TargetName1() As String
            Get
                Return CType(Me("TargetName1"), String)
            End Get
            Set(value As String)
                Me("TargetName1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("1.1.1.1")>
        Public Property TargetIP2() As String
            Get
                Return CType(Me("TargetIP2"), String)
            End Get
            Set(value As String)
                Me("TargetIP2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("Cloudflare")>
        Public Property TargetName2() As String
            Get
                Return CType(Me("TargetName2"), String)
            End Get
            Set(value As String)
                Me("TargetName2") = value
            End Set
        End Property

        ' The vendor's licence server; EltaVex.exe.config can point it elsewhere.
        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("https://vendor.example/")>
        Public ReadOnly Property LicenseServer() As String
            Get
                Return CType(Me("LicenseServer"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.EltaVex.My.MySettings
            Get
                Return Global.EltaVex.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace

Namespace My

    'User-scoped settings: the solved state of each flag and the root flag that was entered.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property atomroot() As String
            Get
                Return CType(Me("atomroot"), String)
            End Get
            Set(value As String)
                Me("atomroot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property atomuser() As String
            Get
                Return CType(Me("atomuser"), String)
            End Get
            Set(value As String)
                Me("atomuser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property atomrootflag() As String
            Get
                Return CType(Me("atomrootflag"), String)
            End Get
            Set(value As String)
                Me("atomrootflag") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.local_hack_lab.My.MySettings
            Get
                Return Global.local_hack_lab.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

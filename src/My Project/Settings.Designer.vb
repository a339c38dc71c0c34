Namespace My

    ''' <summary>
    ''' User-scoped settings. The five flags choose the section shown at start; all False starts in
    ''' Settings.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public ReadOnly Property boolSelf() As Boolean
            Get
                Return CType(Me("boolSelf"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public ReadOnly Property boolEmp() As Boolean
            Get
                Return CType(Me("boolEmp"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public ReadOnly Property boolEdu() As Boolean
            Get
                Return CType(Me("boolEdu"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public ReadOnly Property boolMil() As Boolean
            Get
                Return CType(Me("boolMil"), Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public ReadOnly Property boolRef() As Boolean
            Get
                Return CType(Me("boolRef"), Boolean)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.VelbeNo.My.MySettings
            Get
                Return Global.VelbeNo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

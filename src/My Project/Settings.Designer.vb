Namespace My

    ''' <summary>
    ''' The user's settings, saved by My.Settings.Save() and read back at the next start.
    ''' </summary>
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
        Public Property LastUsedInputFolder() As String
            Get
                Return CType(Me("LastUsedInputFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("LastUsedInputFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LastUsedOutputFolder() As String
            Get
                Return CType(Me("LastUsedOutputFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("LastUsedOutputFolder") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TheoraConverterDotNet.My.MySettings
            Get
                Return Global.TheoraConverterDotNet.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace

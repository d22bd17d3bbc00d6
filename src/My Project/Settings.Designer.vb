Namespace My

    ''' <summary>
    ''' The user settings. Sound is the path of the alarm sound; Save keeps it for later runs.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSetting(), _
         Global.System.Configuration.DefaultSettingValue("C:\WINDOWS\Media\tada.wav")> _
        Public Property Sound() As String
            Get
                Return CType(Me("Sound"), String)
            End Get
            Set(ByVal value As String)
                Me("Sound") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ReliTimer.My.MySettings
            Get
                Return Global.ReliTimer.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace

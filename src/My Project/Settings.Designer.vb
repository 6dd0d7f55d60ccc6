Namespace My

    'The program's settings: IndirizzoAggiornamenti is the address of the update server, under which
    'the language folders of the updates lie (GaldaRel.exe.config can point it elsewhere).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/")>
        Public ReadOnly Property IndirizzoAggiornamenti() As String
            Get
                Return CType(Me("IndirizzoAggiornamenti"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.GaldaRel.My.MySettings
            Get
                Return Global.GaldaRel.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace

' The project's settings (My.Settings): the base name of the embedded notes text that
' Form_Observacions shows, to which the language's extension is added.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' The single shared instance is wrapped by Synchronized, so every reader shares one
        ''' thread-safe settings object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Application-scoped, so the value is read-only at run time; without a configured value it
        ''' defaults to the same text as its own name.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("RTF_Observaciones_obras")> _
        Public ReadOnly Property RTF_Observaciones_obras() As String
            Get
                ' The indexer key must match the setting's name exactly.
                Return CType(Me("RTF_Observaciones_obras"), String)
            End Get
        End Property
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.forms_comunes.My.MySettings
            Get
                ' My.Settings always returns this shared default instance.
                Return Global.forms_comunes.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

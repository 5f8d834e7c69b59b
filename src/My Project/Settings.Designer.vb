Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' Anwendungseinstellungen aus App.config (applicationSettings).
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
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),
         Global.System.Configuration.DefaultSettingValueAttribute("https://wellenia.example/Tarifrechner/Tarifrechner.asmx")>
        Public ReadOnly Property Tarifrechner_wsTarifrechner_cTarifrechnerWS() As String
            Get
                Return CType(Me("Tarifrechner_wsTarifrechner_cTarifrechnerWS"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Tarifrechner.My.MySettings
            Get
                Return Global.Tarifrechner.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My

    'Impostazioni: database, azienda, dichiarazione, tipo di modello e cartelle dei modelli PDF.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=CU2021.db;Version=3;")> _
        Public ReadOnly Property StringaConnessione() As String
            Get
                Return CType(Me("StringaConnessione"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public ReadOnly Property CodiceAz() As String
            Get
                Return CType(Me("CodiceAz"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public ReadOnly Property ID() As String
            Get
                Return CType(Me("ID"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public ReadOnly Property TipoModello() As String
            Get
                Return CType(Me("TipoModello"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Modelli\Ordinario")> _
        Public ReadOnly Property CartellaModelliOrdinario() As String
            Get
                Return CType(Me("CartellaModelliOrdinario"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Modelli\Sintetico")> _
        Public ReadOnly Property CartellaModelliSintetico() As String
            Get
                Return CType(Me("CartellaModelliSintetico"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.CU2021.My.MySettings
            Get
                Return Global.CU2021.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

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

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=CU2021.db;Version=3;")> _
        Public Property StringaConnessione() As String
            Get
                Return CType(Me("StringaConnessione"), String)
            End Get
            Set(ByVal value As String)
                Me("StringaConnessione") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property CodiceAz() As String
            Get
                Return CType(Me("CodiceAz"), String)
            End Get
            Set(ByVal value As String)
                Me("CodiceAz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property ID() As String
            Get
                Return CType(Me("ID"), String)
            End Get
            Set(ByVal value As String)
                Me("ID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property TipoModello() As String
            Get
                Return CType(Me("TipoModello"), String)
            End Get
            Set(ByVal value As String)
                Me("TipoModello") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Modelli\Ordinario")> _
        Public Property CartellaModelliOrdinario() As String
            Get
                Return CType(Me("CartellaModelliOrdinario"), String)
            End Get
            Set(ByVal value As String)
                Me("CartellaModelliOrdinario") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Modelli\Sintetico")> _
        Public Property CartellaModelliSintetico() As String
            Get
                Return CType(Me("CartellaModelliSintetico"), String)
            End Get
            Set(ByVal value As String)
                Me("CartellaModelliSintetico") = value
            End Set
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

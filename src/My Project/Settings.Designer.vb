Option Strict On
Option Explicit On

Namespace My

    'The application settings: the addresses of the web services and of the document portal.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8080/Service1.asmx")> _
        Public ReadOnly Property wsDallavio_Service1() As String
            Get
                Return CType(Me("wsDallavio_Service1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8080/wsFactura.asmx")> _
        Public ReadOnly Property wsFacturacion_wsFactura() As String
            Get
                Return CType(Me("wsFacturacion_wsFactura"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8080/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}")> _
        Public ReadOnly Property PortalDocumentos() As String
            Get
                Return CType(Me("PortalDocumentos"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8080/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}")> _
        Public ReadOnly Property PortalDocumentosCFD() As String
            Get
                Return CType(Me("PortalDocumentosCFD"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Fenmebex.My.MySettings
            Get
                Return Global.Fenmebex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

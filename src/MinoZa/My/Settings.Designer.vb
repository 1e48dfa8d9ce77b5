Option Strict On
Option Explicit On


Namespace My
    
    ''' <summary>
    ''' The addresses of the outside web services this part calls, each defaulting to the address
    ''' the code names.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.automotivemxin.com/MXINLite.asmx")>  _
        Public ReadOnly Property MinoZa_com_automotivemxin_www_MXINLite() As String
            Get
                Return CType(Me("MinoZa_com_automotivemxin_www_MXINLite"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://vehicle-lookup.example/QualaVelService.asmx")>  _
        Public ReadOnly Property MinoZa_vrm2_QualaVelWebService_QualaVelService() As String
            Get
                Return CType(Me("MinoZa_vrm2_QualaVelWebService_QualaVelService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://vrm.lookup.example/QualaVelService.asmx")>  _
        Public ReadOnly Property MinoZa_VehicleIdentity_QualaVelService() As String
            Get
                Return CType(Me("MinoZa_VehicleIdentity_QualaVelService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.vehicledata.example/vrm/vrmservice.asmx")>  _
        Public ReadOnly Property MinoZa_vrmSolvaTix_VrmService() As String
            Get
                Return CType(Me("MinoZa_vrmSolvaTix_VrmService"),String)
            End Get
        End Property
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.hpixml.com/servlet/HpiGate1_0?efxid=")>  _
        Public ReadOnly Property HpiGateLegacy() As String
            Get
                Return CType(Me("HpiGateLegacy"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://pat-xmlgate.hpi.co.uk/servlet/HpiGate1_0?forward=YES&efxid=")>  _
        Public ReadOnly Property HpiGateTest() As String
            Get
                Return CType(Me("HpiGateTest"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://xmlgate.hpi.co.uk/servlet/HpiGate1_0")>  _
        Public ReadOnly Property HpiGateSecure() As String
            Get
                Return CType(Me("HpiGateSecure"),String)
            End Get
        End Property
        
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MinoZa.My.MySettings
            Get
                Return Global.MinoZa.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

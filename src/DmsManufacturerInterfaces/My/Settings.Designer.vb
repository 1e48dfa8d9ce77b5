Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.8.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funzionalità di salvataggio automatico My.Settings"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://webservice.bribetor.com/webservices/egmdemologv2.cfc")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_com_bribetor_demowebservice_egmdemologv2Service() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_com_bribetor_demowebservice_egmdemologv2Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://webservice.bribetor.com/webservices/manufhubv1.cfc")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_com_bribetor_hubwebservice_manufhubv1Service() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_com_bribetor_hubwebservice_manufhubv1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://webservice.bribetor.com/webservices/egmdataxchangev3.cfc")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_com_bribetor_webservice_egmdataxchangev3Service() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_com_bribetor_webservice_egmdataxchangev3Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://fgaserver.example:50010/DmsNavigator.FgaService.svc")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_DmsFgaService_FgaService() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_DmsFgaService_FgaService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.reefoptimiser.co.uk/wcfservices/LeadSubmissionService/SubmitLeadS"& _ 
            "ervice.svc/ep")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_reefservices_SubmitLeadService() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_reefservices_SubmitLeadService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://eccvas512.ecc3.ford.com:8080//services/fsa/1.0")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_ford_fsa_service_FSAService() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_ford_fsa_service_FSAService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://eccvas513.ecc3q.ford.com:8080//services/fsa/1.0")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_ford_fsa_service_qa_FSAService() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_ford_fsa_service_qa_FSAService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://dx.ca-a.com/CAManuHub5NMGB_Test_TPS/hub.asmx")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_CAManuHub_cadatahub() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_CAManuHub_cadatahub"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://dx.ca-a.com/CAManuHub5SGB_Test_TPS/hub.asmx")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_SMGB_cadatahub() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_SMGB_cadatahub"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.simplylookupadmin.co.uk/WebService.asmx")>  _
        Public ReadOnly Property DmsManufacturerInterfaces_SimplyPostCode_WebService() As String
            Get
                Return CType(Me("DmsManufacturerInterfaces_SimplyPostCode_WebService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://api-sandbox.autotrader.co.uk/")>  _
        Public ReadOnly Property AutoTraderLeadsApiUrl() As String
            Get
                Return CType(Me("AutoTraderLeadsApiUrl"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.hyundaiace.co.uk/recall/recall-vehicle-api/?vin_reg=")>  _
        Public ReadOnly Property HyundaiRecallApiUrl() As String
            Get
                Return CType(Me("HyundaiRecallApiUrl"),String)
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
        Friend ReadOnly Property Settings() As Global.DmsManufacturerInterfaces.My.MySettings
            Get
                Return Global.DmsManufacturerInterfaces.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

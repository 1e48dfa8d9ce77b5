' Declares the completion-event delegates for the asynchronous calls of the vehicle lookup and
' valuation service, plus two enumerations its messages serialize. Most handlers take a
' call-specific event-args type carrying that call's result. The two ExposeTypes handlers take the
' framework's AsyncCompletedEventArgs, which holds only the error, the cancellation flag and the
' user state. The enums are tied to the service's XML namespace and travel by member name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace vrm2.QualaVelWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CapNetworkValuationCompletedEventHandler(ByVal sender As Object, ByVal e As CapNetworkValuationCompletedEventArgs)
    
    ''' <summary>
    ''' Kept separate from the handler above because the historical-dates call completes with its
    ''' own event-args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CapNetworkValuationHistoricalDatesCompletedEventHandler(ByVal sender As Object, ByVal e As CapNetworkValuationHistoricalDatesCompletedEventArgs)
    
    ''' <summary>
    ''' Members are sent by name in the vrm2 namespace. The same XML type is declared again in
    ''' qualavelwebservice1 as a separate .NET type, so keep both member lists identical.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://vrm2.vallelin.co.uk/")>  _
    Public Enum SolvaTixVersions
        
        '''<remarks/>
        SolvaTixStd
        
        '''<remarks/>
        EuroTaxGlass
        
        '''<remarks/>
        CapNetwork
    End Enum
    
    ''' <summary>
    ''' This is one of five Etg handlers, each paired with its own event-args type, so a handler
    ''' written for one Etg call cannot be attached to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EtgResponseXmlCompletedEventHandler(ByVal sender As Object, ByVal e As EtgResponseXmlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EtgVehicleIdentificationCompletedEventHandler(ByVal sender As Object, ByVal e As EtgVehicleIdentificationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EtgVehicleSpecificationCompletedEventHandler(ByVal sender As Object, ByVal e As EtgVehicleSpecificationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EtgVehicleTechnicsCompletedEventHandler(ByVal sender As Object, ByVal e As EtgVehicleTechnicsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EtgVehicleValuationCompletedEventHandler(ByVal sender As Object, ByVal e As EtgVehicleValuationCompletedEventArgs)
    
    ''' <summary>
    ''' Takes the base AsyncCompletedEventArgs, so the handler learns only whether the call failed
    ''' or was cancelled; there is no result value to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ExposeTypesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Has the same shape as ExposeTypesCompletedEventHandler, but the two are distinct delegate
    ''' types and not interchangeable without conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ExposeTypesVerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The same XML type is declared again in qualavelwebservice1, so the member names here and
    ''' there must stay identical. N2 is the first member and so the value 0 that an unset field
    ''' holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://vrm2.vallelin.co.uk/")>  _
    Public Enum ThatchamCategories
        
        '''<remarks/>
        N2
        
        '''<remarks/>
        N1
        
        '''<remarks/>
        T2
        
        '''<remarks/>
        T1
    End Enum
    
    ''' <summary>
    ''' The handler receives the category result through its own event-args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ThatchamCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As ThatchamCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub VrmLookupCompletedEventHandler(ByVal sender As Object, ByVal e As VrmLookupCompletedEventArgs)
    
End Namespace

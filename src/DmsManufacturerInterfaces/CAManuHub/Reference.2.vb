' Declares the delegate types that handlers must match to receive the completion of each
' asynchronous CAManuHub operation. There is one delegate per operation, and each takes the
' raising object and that operation's completed-event arguments. A handler reads the outcome from
' e, whose class carries the same operation name. Option Strict Off allows implicit narrowing
' conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CAManuHub
    
    ''' <summary>
    ''' These delegates are distinct types from identically named delegates in other namespaces such
    ''' as SMGB, even with the same shape. A handler must therefore be attached through the delegate
    ''' of the namespace whose event it subscribes to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AckCentralLeadCompletedEventHandler(ByVal sender As Object, ByVal e As AckCentralLeadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddActivityCompletedEventHandler(ByVal sender As Object, ByVal e As AddActivityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As AddCustomerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddDealerDFACompletedEventHandler(ByVal sender As Object, ByVal e As AddDealerDFACompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddEnquiryCompletedEventHandler(ByVal sender As Object, ByVal e As AddEnquiryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddUserCompletedEventHandler(ByVal sender As Object, ByVal e As AddUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddVehicleBusyCompletedEventHandler(ByVal sender As Object, ByVal e As AddVehicleBusyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddVehicleStockCompletedEventHandler(ByVal sender As Object, ByVal e As AddVehicleStockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CancelVehicleBusyCompletedEventHandler(ByVal sender As Object, ByVal e As CancelVehicleBusyCompletedEventArgs)
    
    ''' <summary>
    ''' The unqualified argument type name resolves within the CAManuHub namespace first. So e is
    ''' CAManuHub's own GetCentralLeadsCompletedEventArgs, not the SMGB class of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetCentralLeadsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCentralLeadsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMarketingTermsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMarketingTermsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetCustomerVehiclesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerVehiclesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUsersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetOEMDFACompletedEventHandler(ByVal sender As Object, ByVal e As GetOEMDFACompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetCustomerDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerDataCompletedEventArgs)
    
    ''' <summary>
    ''' Like every delegate here, this returns nothing, so a handler must pass its outcome on
    ''' through its own state. When several handlers are attached, each runs in the order it was
    ''' added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetVehicleConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetVehicleConfigurationCompletedEventArgs)
    
End Namespace

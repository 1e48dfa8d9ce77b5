' Client proxy for a remote SOAP service with two operations, each taking a server address, a
' login, a password and either a job number or a filing reference, and each returning one string.
' Every operation is offered as a blocking call and as a Begin/End pair using the IAsyncResult
' pattern. The Begin method starts the request; the End method, given the IAsyncResult that Begin
' returned, waits if needed and unpacks the first reply element. The endpoint is fixed in the
' constructor, so using another one means assigning Url after creating the instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace uk.co.vallelin.development
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebImageSoap", [Namespace]:="http://1magews.vallelin.co.uk/")>  _
    Public Class WebImage
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' Hard-coded here rather than read from settings; every new instance starts with this
            ' endpoint.
            Me.Url = "http://development.vallelin.co.uk/1magews/WebImage.asmx"
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://1magews.vallelin.co.uk/getWorkshopJob", RequestNamespace:="http://1magews.vallelin.co.uk/", ResponseNamespace:="http://1magews.vallelin.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getWorkshopJob(ByVal ServerAddress As String, ByVal login As String, ByVal password As String, ByVal JobNo As String) As String
            ' The four arguments travel as wrapped request elements in this order; the string
            ' result is the first reply element.
            Dim results() As Object = Me.Invoke("getWorkshopJob", New Object() {ServerAddress, login, password, JobNo})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetWorkshopJob(ByVal ServerAddress As String, ByVal login As String, ByVal password As String, ByVal JobNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once; the result must be collected with EndgetWorkshopJob.
            Return Me.BeginInvoke("getWorkshopJob", New Object() {ServerAddress, login, password, JobNo}, callback, asyncState)
        End Function
        
        Public Function EndgetWorkshopJob(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from BegingetWorkshopJob on this instance; errors from
            ' the call, including SOAP faults, are thrown here rather than from Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://1magews.vallelin.co.uk/getPurchaseInvoice", RequestNamespace:="http://1magews.vallelin.co.uk/", ResponseNamespace:="http://1magews.vallelin.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPurchaseInvoice(ByVal ServerAddress As String, ByVal login As String, ByVal password As String, ByVal FilingRef As String) As String
            ' Same shape as getWorkshopJob, with FilingRef in fourth position.
            Dim results() As Object = Me.Invoke("getPurchaseInvoice", New Object() {ServerAddress, login, password, FilingRef})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetPurchaseInvoice(ByVal ServerAddress As String, ByVal login As String, ByVal password As String, ByVal FilingRef As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPurchaseInvoice", New Object() {ServerAddress, login, password, FilingRef}, callback, asyncState)
        End Function
        
        Public Function EndgetPurchaseInvoice(ByVal asyncResult As System.IAsyncResult) As String
            ' Same contract as EndgetWorkshopJob, for results started by BegingetPurchaseInvoice.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
    End Class
    
End Namespace

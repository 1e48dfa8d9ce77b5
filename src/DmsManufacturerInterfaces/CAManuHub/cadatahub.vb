Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols

' The SOAP client of the CA manufacturer data hub (hub.asmx), which its generated files in this
' folder name but do not hold (they hold only its event args and delegates). Written from the
' callers: the operations they call, each sending the dealership id, password and a submission
' XML document and returning the hub's reply text. The address comes from My.Settings
' (DmsManufacturerInterfaces_CAManuHub_cadatahub), as in the other generated clients.
Namespace CAManuHub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="cadatahubSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class cadatahub
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DmsManufacturerInterfaces_CAManuHub_cadatahub
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCustomer(ByVal dealershipId As String, ByVal password As String, ByVal xml As String) As String
            Dim results() As Object = Me.Invoke("AddCustomer", New Object() {dealershipId, password, xml})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddEnquiry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddEnquiry(ByVal dealershipId As String, ByVal password As String, ByVal xml As String) As String
            Dim results() As Object = Me.Invoke("AddEnquiry", New Object() {dealershipId, password, xml})
            Return CType(results(0),String)
        End Function
    End Class

End Namespace
